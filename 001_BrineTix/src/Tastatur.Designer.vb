Partial Class Tastatur
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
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
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.Tab_ZehnerTastatur = New System.Windows.Forms.TabPage()
        Me.GroupBox_Tastenwahl = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Anzeige = New System.Windows.Forms.ComboBox()
        Me.Label_Anzeige = New System.Windows.Forms.Label()
        Me.Button_ZehnerRunter = New System.Windows.Forms.Button()
        Me.Button_ZehnerRauf = New System.Windows.Forms.Button()
        Me.Button_ZehnerBearbeiten = New System.Windows.Forms.Button()
        Me.Button_ZehnerLoeschen = New System.Windows.Forms.Button()
        Me.ComboBox_RTaste = New System.Windows.Forms.ComboBox()
        Me.Label_RTasteAktiv = New System.Windows.Forms.Label()
        Me.DataGrid_Zehner = New System.Windows.Forms.DataGridView()
        Me.Z_KeyCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Z_Key = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Z_ProdNb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Z_Text = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Z_Muehle = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Z_Rezeptur = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Z_ISternKaffee = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Z_Sugar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Z_Milk = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Z_Coffee = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Z_Becher = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Z_Portionen = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Z_Zaehler = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Tab_Direkttastatur = New System.Windows.Forms.TabPage()
        Me.GroupBox_Tastenbelegung = New System.Windows.Forms.GroupBox()
        Me.RichTextBox_UmschZweitbelInvers = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox_UmschZweitbelegung = New System.Windows.Forms.RichTextBox()
        Me.GroupBox_Legende = New System.Windows.Forms.GroupBox()
        Me.Label_Preisleitung = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label_PRL = New System.Windows.Forms.Label()
        Me.PictureBox_OptZweitbelegung = New System.Windows.Forms.PictureBox()
        Me.Label_OptErstbelegung = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label_OptZweitbelegung = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox_OptErstbelegung = New System.Windows.Forms.PictureBox()
        Me.PictureBox_Zweitbelegung = New System.Windows.Forms.PictureBox()
        Me.Label_Erstbelegung = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label_Zweitbelegung = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox_Erstbelegung = New System.Windows.Forms.PictureBox()
        Me.Button_DirektBearbeiten = New System.Windows.Forms.Button()
        Me.Button_DirektLoeschen = New System.Windows.Forms.Button()
        Me.DataGrid_DirTastatur = New System.Windows.Forms.DataGridView()
        Me.D_Key = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D_Nr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D_PRL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D_ProdNb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D_OptionEn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.D_Text = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D_Muehle = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.D_Rezeptur = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.D_ISternKaffee = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.D_Becher = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.D_Portionen = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.D_Zaehler = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.ComboBox_Zweitbelegung = New System.Windows.Forms.ComboBox()
        Me.ComboBox_ZweitbelegungInvers = New System.Windows.Forms.ComboBox()
        Me.DataGrid_Vorwahl = New System.Windows.Forms.DataGridView()
        Me.V_Key = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.V_Vorwahl = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataSet_Konfigurator = New BrineTix.DataSet_Konfigurator()
        Me.TParValsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_ParValsTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_ParValsTableAdapter()
        Me.ReloadDataGridBackgroundWorker = New System.ComponentModel.BackgroundWorker()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_BrauG3 = New BrineTix.DataSet_BrauG3()
        Me.T_TastaturenTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_TastaturenTableAdapter()
        Me.T_Touch_SeitenTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_Touch_SeitenTableAdapter()
        Me.T_KeyConvTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_KeyConvTableAdapter()
        Me.T_ParTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_ParTableAdapter()
        Me.TKeyConvBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TParBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TMixerVentileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_MixerVentileTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_MixerVentileTableAdapter()
        Me.TProdMotorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_ProduktMotorenTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_ProduktMotorenTableAdapter()
        Me.TTastaturBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TTouchSeitenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TTouchLayoutBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_Touch_LayoutTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_Touch_LayoutTableAdapter()
        Me.TTouchDirektwahlBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_Touch_DirektwahlTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_Touch_DirektwahlTableAdapter()
        Me.TabControl.SuspendLayout()
        Me.Tab_ZehnerTastatur.SuspendLayout()
        Me.GroupBox_Tastenwahl.SuspendLayout()
        CType(Me.DataGrid_Zehner, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Direkttastatur.SuspendLayout()
        Me.GroupBox_Tastenbelegung.SuspendLayout()
        Me.GroupBox_Legende.SuspendLayout()
        CType(Me.PictureBox_OptZweitbelegung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_OptErstbelegung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Zweitbelegung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Erstbelegung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid_DirTastatur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid_Vorwahl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Konfigurator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TParValsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_BrauG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TKeyConvBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TParBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TMixerVentileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TProdMotorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTastaturBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTouchSeitenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTouchLayoutBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTouchDirektwahlBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl.Controls.Add(Me.Tab_ZehnerTastatur)
        Me.TabControl.Controls.Add(Me.Tab_Direkttastatur)
        Me.TabControl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl.HotTrack = True
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(936, 654)
        Me.TabControl.TabIndex = 20
        Me.TabControl.TabStop = False
        '
        'Tab_ZehnerTastatur
        '
        Me.Tab_ZehnerTastatur.AutoScroll = True
        Me.Tab_ZehnerTastatur.Controls.Add(Me.GroupBox_Tastenwahl)
        Me.Tab_ZehnerTastatur.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_ZehnerTastatur.Location = New System.Drawing.Point(4, 24)
        Me.Tab_ZehnerTastatur.Margin = New System.Windows.Forms.Padding(0)
        Me.Tab_ZehnerTastatur.Name = "Tab_ZehnerTastatur"
        Me.Tab_ZehnerTastatur.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_ZehnerTastatur.Size = New System.Drawing.Size(928, 626)
        Me.Tab_ZehnerTastatur.TabIndex = 0
        Me.Tab_ZehnerTastatur.Text = "Zehnertastatur"
        Me.Tab_ZehnerTastatur.UseVisualStyleBackColor = True
        '
        'GroupBox_Tastenwahl
        '
        Me.GroupBox_Tastenwahl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Tastenwahl.Controls.Add(Me.ComboBox_Anzeige)
        Me.GroupBox_Tastenwahl.Controls.Add(Me.Label_Anzeige)
        Me.GroupBox_Tastenwahl.Controls.Add(Me.Button_ZehnerRunter)
        Me.GroupBox_Tastenwahl.Controls.Add(Me.Button_ZehnerRauf)
        Me.GroupBox_Tastenwahl.Controls.Add(Me.Button_ZehnerBearbeiten)
        Me.GroupBox_Tastenwahl.Controls.Add(Me.Button_ZehnerLoeschen)
        Me.GroupBox_Tastenwahl.Controls.Add(Me.ComboBox_RTaste)
        Me.GroupBox_Tastenwahl.Controls.Add(Me.Label_RTasteAktiv)
        Me.GroupBox_Tastenwahl.Controls.Add(Me.DataGrid_Zehner)
        Me.GroupBox_Tastenwahl.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.GroupBox_Tastenwahl.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Tastenwahl.Name = "GroupBox_Tastenwahl"
        Me.GroupBox_Tastenwahl.Size = New System.Drawing.Size(919, 614)
        Me.GroupBox_Tastenwahl.TabIndex = 0
        Me.GroupBox_Tastenwahl.TabStop = False
        Me.GroupBox_Tastenwahl.Text = "Tastenbelegung"
        '
        'ComboBox_Anzeige
        '
        Me.ComboBox_Anzeige.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_Anzeige.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Anzeige.FormattingEnabled = True
        Me.ComboBox_Anzeige.Location = New System.Drawing.Point(540, 22)
        Me.ComboBox_Anzeige.Name = "ComboBox_Anzeige"
        Me.ComboBox_Anzeige.Size = New System.Drawing.Size(159, 23)
        Me.ComboBox_Anzeige.TabIndex = 87
        '
        'Label_Anzeige
        '
        Me.Label_Anzeige.AutoSize = True
        Me.Label_Anzeige.Location = New System.Drawing.Point(358, 26)
        Me.Label_Anzeige.Name = "Label_Anzeige"
        Me.Label_Anzeige.Size = New System.Drawing.Size(163, 15)
        Me.Label_Anzeige.TabIndex = 86
        Me.Label_Anzeige.Text = "Anzeige bei der Zubereitung:"
        '
        'Button_ZehnerRunter
        '
        Me.Button_ZehnerRunter.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button_ZehnerRunter.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_ZehnerRunter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_ZehnerRunter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ZehnerRunter.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_ZehnerRunter.ForeColor = System.Drawing.Color.White
        Me.Button_ZehnerRunter.Location = New System.Drawing.Point(460, 572)
        Me.Button_ZehnerRunter.Name = "Button_ZehnerRunter"
        Me.Button_ZehnerRunter.Size = New System.Drawing.Size(28, 28)
        Me.Button_ZehnerRunter.TabIndex = 85
        Me.Button_ZehnerRunter.Text = "d"
        Me.Button_ZehnerRunter.UseVisualStyleBackColor = False
        '
        'Button_ZehnerRauf
        '
        Me.Button_ZehnerRauf.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button_ZehnerRauf.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_ZehnerRauf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_ZehnerRauf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ZehnerRauf.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_ZehnerRauf.ForeColor = System.Drawing.Color.White
        Me.Button_ZehnerRauf.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_ZehnerRauf.Location = New System.Drawing.Point(426, 572)
        Me.Button_ZehnerRauf.Name = "Button_ZehnerRauf"
        Me.Button_ZehnerRauf.Size = New System.Drawing.Size(28, 28)
        Me.Button_ZehnerRauf.TabIndex = 84
        Me.Button_ZehnerRauf.Text = "u"
        Me.Button_ZehnerRauf.UseVisualStyleBackColor = False
        '
        'Button_ZehnerBearbeiten
        '
        Me.Button_ZehnerBearbeiten.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_ZehnerBearbeiten.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_ZehnerBearbeiten.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ZehnerBearbeiten.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_ZehnerBearbeiten.ForeColor = System.Drawing.Color.White
        Me.Button_ZehnerBearbeiten.Location = New System.Drawing.Point(756, 572)
        Me.Button_ZehnerBearbeiten.Name = "Button_ZehnerBearbeiten"
        Me.Button_ZehnerBearbeiten.Size = New System.Drawing.Size(141, 26)
        Me.Button_ZehnerBearbeiten.TabIndex = 10
        Me.Button_ZehnerBearbeiten.Text = "Name bearbeiten"
        Me.Button_ZehnerBearbeiten.UseVisualStyleBackColor = False
        '
        'Button_ZehnerLoeschen
        '
        Me.Button_ZehnerLoeschen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_ZehnerLoeschen.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_ZehnerLoeschen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ZehnerLoeschen.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_ZehnerLoeschen.ForeColor = System.Drawing.Color.White
        Me.Button_ZehnerLoeschen.Location = New System.Drawing.Point(16, 572)
        Me.Button_ZehnerLoeschen.Name = "Button_ZehnerLoeschen"
        Me.Button_ZehnerLoeschen.Size = New System.Drawing.Size(141, 26)
        Me.Button_ZehnerLoeschen.TabIndex = 44
        Me.Button_ZehnerLoeschen.Text = "Löschen"
        Me.Button_ZehnerLoeschen.UseVisualStyleBackColor = False
        '
        'ComboBox_RTaste
        '
        Me.ComboBox_RTaste.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_RTaste.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_RTaste.FormattingEnabled = True
        Me.ComboBox_RTaste.Location = New System.Drawing.Point(130, 22)
        Me.ComboBox_RTaste.Name = "ComboBox_RTaste"
        Me.ComboBox_RTaste.Size = New System.Drawing.Size(64, 23)
        Me.ComboBox_RTaste.TabIndex = 36
        '
        'Label_RTasteAktiv
        '
        Me.Label_RTasteAktiv.AutoSize = True
        Me.Label_RTasteAktiv.Location = New System.Drawing.Point(15, 26)
        Me.Label_RTasteAktiv.Name = "Label_RTasteAktiv"
        Me.Label_RTasteAktiv.Size = New System.Drawing.Size(80, 15)
        Me.Label_RTasteAktiv.TabIndex = 31
        Me.Label_RTasteAktiv.Text = "R-Taste aktiv:"
        '
        'DataGrid_Zehner
        '
        Me.DataGrid_Zehner.AllowUserToAddRows = False
        Me.DataGrid_Zehner.AllowUserToDeleteRows = False
        Me.DataGrid_Zehner.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_Zehner.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGrid_Zehner.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid_Zehner.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_Zehner.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_Zehner.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_Zehner.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Zehner.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGrid_Zehner.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_Zehner.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Z_KeyCode, Me.Z_Key, Me.Z_ProdNb, Me.Z_Text, Me.Z_Muehle, Me.Z_Rezeptur, Me.Z_ISternKaffee, Me.Z_Sugar, Me.Z_Milk, Me.Z_Coffee, Me.Z_Becher, Me.Z_Portionen, Me.Z_Zaehler})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_Zehner.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGrid_Zehner.Location = New System.Drawing.Point(16, 51)
        Me.DataGrid_Zehner.MultiSelect = False
        Me.DataGrid_Zehner.Name = "DataGrid_Zehner"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Zehner.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGrid_Zehner.RowHeadersVisible = False
        Me.DataGrid_Zehner.RowHeadersWidth = 20
        Me.DataGrid_Zehner.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_Zehner.RowTemplate.Height = 18
        Me.DataGrid_Zehner.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_Zehner.Size = New System.Drawing.Size(881, 515)
        Me.DataGrid_Zehner.TabIndex = 5
        '
        'Z_KeyCode
        '
        Me.Z_KeyCode.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.Z_KeyCode.DataPropertyName = "Z_KeyCode"
        Me.Z_KeyCode.FillWeight = 1.0!
        Me.Z_KeyCode.HeaderText = "Nr."
        Me.Z_KeyCode.Name = "Z_KeyCode"
        Me.Z_KeyCode.ReadOnly = True
        Me.Z_KeyCode.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Z_KeyCode.Width = 28
        '
        'Z_Key
        '
        Me.Z_Key.DataPropertyName = "Z_Key"
        Me.Z_Key.HeaderText = "Key"
        Me.Z_Key.Name = "Z_Key"
        Me.Z_Key.Visible = False
        '
        'Z_ProdNb
        '
        Me.Z_ProdNb.DataPropertyName = "Z_ProdNb"
        Me.Z_ProdNb.HeaderText = "ProdNb"
        Me.Z_ProdNb.Name = "Z_ProdNb"
        Me.Z_ProdNb.ReadOnly = True
        Me.Z_ProdNb.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Z_ProdNb.Visible = False
        '
        'Z_Text
        '
        Me.Z_Text.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Z_Text.DataPropertyName = "Z_Text"
        Me.Z_Text.FillWeight = 33.75044!
        Me.Z_Text.HeaderText = "Produktname"
        Me.Z_Text.Name = "Z_Text"
        Me.Z_Text.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Z_Muehle
        '
        Me.Z_Muehle.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Z_Muehle.DataPropertyName = "Z_Muehle"
        Me.Z_Muehle.FillWeight = 17.83952!
        Me.Z_Muehle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Z_Muehle.HeaderText = "Mühle"
        Me.Z_Muehle.Name = "Z_Muehle"
        Me.Z_Muehle.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Z_Rezeptur
        '
        Me.Z_Rezeptur.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Z_Rezeptur.DataPropertyName = "Z_Rezeptur"
        Me.Z_Rezeptur.FillWeight = 36.16119!
        Me.Z_Rezeptur.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Z_Rezeptur.HeaderText = "Rezeptur"
        Me.Z_Rezeptur.MaxDropDownItems = 20
        Me.Z_Rezeptur.Name = "Z_Rezeptur"
        Me.Z_Rezeptur.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Z_ISternKaffee
        '
        Me.Z_ISternKaffee.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.Z_ISternKaffee.DataPropertyName = "Z_ISternKaffee"
        Me.Z_ISternKaffee.FalseValue = "0"
        Me.Z_ISternKaffee.FillWeight = 1.0!
        Me.Z_ISternKaffee.HeaderText = "I* Kaffee"
        Me.Z_ISternKaffee.IndeterminateValue = "0"
        Me.Z_ISternKaffee.Name = "Z_ISternKaffee"
        Me.Z_ISternKaffee.TrueValue = "1"
        Me.Z_ISternKaffee.Width = 59
        '
        'Z_Sugar
        '
        Me.Z_Sugar.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.Z_Sugar.DataPropertyName = "Z_Sugar"
        Me.Z_Sugar.FillWeight = 1.0!
        Me.Z_Sugar.HeaderText = "Zucker %"
        Me.Z_Sugar.Name = "Z_Sugar"
        Me.Z_Sugar.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Z_Sugar.Width = 64
        '
        'Z_Milk
        '
        Me.Z_Milk.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.Z_Milk.DataPropertyName = "Z_Milk"
        Me.Z_Milk.FillWeight = 1.0!
        Me.Z_Milk.HeaderText = "Milch %"
        Me.Z_Milk.Name = "Z_Milk"
        Me.Z_Milk.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Z_Milk.Width = 55
        '
        'Z_Coffee
        '
        Me.Z_Coffee.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.Z_Coffee.DataPropertyName = "Z_Coffee"
        Me.Z_Coffee.FillWeight = 1.0!
        Me.Z_Coffee.HeaderText = "Kaffee %"
        Me.Z_Coffee.Name = "Z_Coffee"
        Me.Z_Coffee.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Z_Coffee.Width = 62
        '
        'Z_Becher
        '
        Me.Z_Becher.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Z_Becher.DataPropertyName = "Z_Becher"
        Me.Z_Becher.FillWeight = 14.46447!
        Me.Z_Becher.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Z_Becher.HeaderText = "Becher"
        Me.Z_Becher.Name = "Z_Becher"
        '
        'Z_Portionen
        '
        Me.Z_Portionen.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Z_Portionen.DataPropertyName = "Z_Portionen"
        Me.Z_Portionen.FillWeight = 16.87522!
        Me.Z_Portionen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Z_Portionen.HeaderText = "Portionen"
        Me.Z_Portionen.Name = "Z_Portionen"
        '
        'Z_Zaehler
        '
        Me.Z_Zaehler.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Z_Zaehler.DataPropertyName = "Z_Zaehler"
        Me.Z_Zaehler.FillWeight = 16.87522!
        Me.Z_Zaehler.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Z_Zaehler.HeaderText = "Zähler"
        Me.Z_Zaehler.Name = "Z_Zaehler"
        '
        'Tab_Direkttastatur
        '
        Me.Tab_Direkttastatur.Controls.Add(Me.GroupBox_Tastenbelegung)
        Me.Tab_Direkttastatur.Location = New System.Drawing.Point(4, 24)
        Me.Tab_Direkttastatur.Name = "Tab_Direkttastatur"
        Me.Tab_Direkttastatur.Size = New System.Drawing.Size(928, 626)
        Me.Tab_Direkttastatur.TabIndex = 1
        Me.Tab_Direkttastatur.Text = "Direkttastatur"
        Me.Tab_Direkttastatur.UseVisualStyleBackColor = True
        '
        'GroupBox_Tastenbelegung
        '
        Me.GroupBox_Tastenbelegung.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Tastenbelegung.Controls.Add(Me.RichTextBox_UmschZweitbelInvers)
        Me.GroupBox_Tastenbelegung.Controls.Add(Me.RichTextBox_UmschZweitbelegung)
        Me.GroupBox_Tastenbelegung.Controls.Add(Me.GroupBox_Legende)
        Me.GroupBox_Tastenbelegung.Controls.Add(Me.Button_DirektBearbeiten)
        Me.GroupBox_Tastenbelegung.Controls.Add(Me.Button_DirektLoeschen)
        Me.GroupBox_Tastenbelegung.Controls.Add(Me.DataGrid_DirTastatur)
        Me.GroupBox_Tastenbelegung.Controls.Add(Me.ComboBox_Zweitbelegung)
        Me.GroupBox_Tastenbelegung.Controls.Add(Me.ComboBox_ZweitbelegungInvers)
        Me.GroupBox_Tastenbelegung.Controls.Add(Me.DataGrid_Vorwahl)
        Me.GroupBox_Tastenbelegung.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.GroupBox_Tastenbelegung.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Tastenbelegung.Name = "GroupBox_Tastenbelegung"
        Me.GroupBox_Tastenbelegung.Size = New System.Drawing.Size(922, 620)
        Me.GroupBox_Tastenbelegung.TabIndex = 1
        Me.GroupBox_Tastenbelegung.TabStop = False
        Me.GroupBox_Tastenbelegung.Text = "Tastenbelegung"
        '
        'RichTextBox_UmschZweitbelInvers
        '
        Me.RichTextBox_UmschZweitbelInvers.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox_UmschZweitbelInvers.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox_UmschZweitbelInvers.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox_UmschZweitbelInvers.Location = New System.Drawing.Point(289, 66)
        Me.RichTextBox_UmschZweitbelInvers.Name = "RichTextBox_UmschZweitbelInvers"
        Me.RichTextBox_UmschZweitbelInvers.Size = New System.Drawing.Size(125, 33)
        Me.RichTextBox_UmschZweitbelInvers.TabIndex = 63
        Me.RichTextBox_UmschZweitbelInvers.Text = "Umschaltung auf Zweitbelegung invers:"
        '
        'RichTextBox_UmschZweitbelegung
        '
        Me.RichTextBox_UmschZweitbelegung.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox_UmschZweitbelegung.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox_UmschZweitbelegung.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox_UmschZweitbelegung.Location = New System.Drawing.Point(289, 29)
        Me.RichTextBox_UmschZweitbelegung.Name = "RichTextBox_UmschZweitbelegung"
        Me.RichTextBox_UmschZweitbelegung.Size = New System.Drawing.Size(125, 33)
        Me.RichTextBox_UmschZweitbelegung.TabIndex = 62
        Me.RichTextBox_UmschZweitbelegung.Text = "Umschaltung auf Zweitbelegung:"
        '
        'GroupBox_Legende
        '
        Me.GroupBox_Legende.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Legende.Controls.Add(Me.Label_Preisleitung)
        Me.GroupBox_Legende.Controls.Add(Me.Label3)
        Me.GroupBox_Legende.Controls.Add(Me.Label_PRL)
        Me.GroupBox_Legende.Controls.Add(Me.PictureBox_OptZweitbelegung)
        Me.GroupBox_Legende.Controls.Add(Me.Label_OptErstbelegung)
        Me.GroupBox_Legende.Controls.Add(Me.Label7)
        Me.GroupBox_Legende.Controls.Add(Me.Label_OptZweitbelegung)
        Me.GroupBox_Legende.Controls.Add(Me.Label10)
        Me.GroupBox_Legende.Controls.Add(Me.PictureBox_OptErstbelegung)
        Me.GroupBox_Legende.Controls.Add(Me.PictureBox_Zweitbelegung)
        Me.GroupBox_Legende.Controls.Add(Me.Label_Erstbelegung)
        Me.GroupBox_Legende.Controls.Add(Me.Label8)
        Me.GroupBox_Legende.Controls.Add(Me.Label_Zweitbelegung)
        Me.GroupBox_Legende.Controls.Add(Me.Label4)
        Me.GroupBox_Legende.Controls.Add(Me.PictureBox_Erstbelegung)
        Me.GroupBox_Legende.Location = New System.Drawing.Point(703, 13)
        Me.GroupBox_Legende.Name = "GroupBox_Legende"
        Me.GroupBox_Legende.Size = New System.Drawing.Size(197, 159)
        Me.GroupBox_Legende.TabIndex = 61
        Me.GroupBox_Legende.TabStop = False
        Me.GroupBox_Legende.Text = "Legende"
        '
        'Label_Preisleitung
        '
        Me.Label_Preisleitung.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Preisleitung.AutoSize = True
        Me.Label_Preisleitung.Location = New System.Drawing.Point(68, 96)
        Me.Label_Preisleitung.Name = "Label_Preisleitung"
        Me.Label_Preisleitung.Size = New System.Drawing.Size(73, 15)
        Me.Label_Preisleitung.TabIndex = 69
        Me.Label_Preisleitung.Text = "Preisleitung"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(50, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 15)
        Me.Label3.TabIndex = 68
        Me.Label3.Text = "="
        '
        'Label_PRL
        '
        Me.Label_PRL.AutoSize = True
        Me.Label_PRL.Location = New System.Drawing.Point(13, 96)
        Me.Label_PRL.Name = "Label_PRL"
        Me.Label_PRL.Size = New System.Drawing.Size(31, 15)
        Me.Label_PRL.TabIndex = 67
        Me.Label_PRL.Text = "PRL"
        '
        'PictureBox_OptZweitbelegung
        '
        Me.PictureBox_OptZweitbelegung.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox_OptZweitbelegung.BackColor = System.Drawing.Color.Plum
        Me.PictureBox_OptZweitbelegung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_OptZweitbelegung.InitialImage = Nothing
        Me.PictureBox_OptZweitbelegung.Location = New System.Drawing.Point(16, 77)
        Me.PictureBox_OptZweitbelegung.Name = "PictureBox_OptZweitbelegung"
        Me.PictureBox_OptZweitbelegung.Size = New System.Drawing.Size(24, 14)
        Me.PictureBox_OptZweitbelegung.TabIndex = 61
        Me.PictureBox_OptZweitbelegung.TabStop = False
        '
        'Label_OptErstbelegung
        '
        Me.Label_OptErstbelegung.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_OptErstbelegung.AutoSize = True
        Me.Label_OptErstbelegung.Location = New System.Drawing.Point(68, 59)
        Me.Label_OptErstbelegung.Name = "Label_OptErstbelegung"
        Me.Label_OptErstbelegung.Size = New System.Drawing.Size(120, 15)
        Me.Label_OptErstbelegung.TabIndex = 66
        Me.Label_OptErstbelegung.Text = "Option Erstbelegung"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(50, 59)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 15)
        Me.Label7.TabIndex = 65
        Me.Label7.Text = "="
        '
        'Label_OptZweitbelegung
        '
        Me.Label_OptZweitbelegung.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_OptZweitbelegung.AutoSize = True
        Me.Label_OptZweitbelegung.Location = New System.Drawing.Point(68, 77)
        Me.Label_OptZweitbelegung.Name = "Label_OptZweitbelegung"
        Me.Label_OptZweitbelegung.Size = New System.Drawing.Size(127, 15)
        Me.Label_OptZweitbelegung.TabIndex = 64
        Me.Label_OptZweitbelegung.Text = "Option Zweitbelegung"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(50, 77)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(14, 15)
        Me.Label10.TabIndex = 63
        Me.Label10.Text = "="
        '
        'PictureBox_OptErstbelegung
        '
        Me.PictureBox_OptErstbelegung.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox_OptErstbelegung.BackColor = System.Drawing.Color.Khaki
        Me.PictureBox_OptErstbelegung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_OptErstbelegung.InitialImage = Nothing
        Me.PictureBox_OptErstbelegung.Location = New System.Drawing.Point(16, 59)
        Me.PictureBox_OptErstbelegung.Name = "PictureBox_OptErstbelegung"
        Me.PictureBox_OptErstbelegung.Size = New System.Drawing.Size(24, 14)
        Me.PictureBox_OptErstbelegung.TabIndex = 62
        Me.PictureBox_OptErstbelegung.TabStop = False
        '
        'PictureBox_Zweitbelegung
        '
        Me.PictureBox_Zweitbelegung.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox_Zweitbelegung.BackColor = System.Drawing.Color.LightSalmon
        Me.PictureBox_Zweitbelegung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_Zweitbelegung.InitialImage = Nothing
        Me.PictureBox_Zweitbelegung.Location = New System.Drawing.Point(16, 41)
        Me.PictureBox_Zweitbelegung.Name = "PictureBox_Zweitbelegung"
        Me.PictureBox_Zweitbelegung.Size = New System.Drawing.Size(24, 14)
        Me.PictureBox_Zweitbelegung.TabIndex = 55
        Me.PictureBox_Zweitbelegung.TabStop = False
        '
        'Label_Erstbelegung
        '
        Me.Label_Erstbelegung.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Erstbelegung.AutoSize = True
        Me.Label_Erstbelegung.Location = New System.Drawing.Point(68, 23)
        Me.Label_Erstbelegung.Name = "Label_Erstbelegung"
        Me.Label_Erstbelegung.Size = New System.Drawing.Size(81, 15)
        Me.Label_Erstbelegung.TabIndex = 60
        Me.Label_Erstbelegung.Text = "Erstbelegung"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(50, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(14, 15)
        Me.Label8.TabIndex = 59
        Me.Label8.Text = "="
        '
        'Label_Zweitbelegung
        '
        Me.Label_Zweitbelegung.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Zweitbelegung.AutoSize = True
        Me.Label_Zweitbelegung.Location = New System.Drawing.Point(68, 41)
        Me.Label_Zweitbelegung.Name = "Label_Zweitbelegung"
        Me.Label_Zweitbelegung.Size = New System.Drawing.Size(88, 15)
        Me.Label_Zweitbelegung.TabIndex = 58
        Me.Label_Zweitbelegung.Text = "Zweitbelegung"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(50, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 15)
        Me.Label4.TabIndex = 57
        Me.Label4.Text = "="
        '
        'PictureBox_Erstbelegung
        '
        Me.PictureBox_Erstbelegung.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox_Erstbelegung.BackColor = System.Drawing.Color.LightGreen
        Me.PictureBox_Erstbelegung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_Erstbelegung.InitialImage = Nothing
        Me.PictureBox_Erstbelegung.Location = New System.Drawing.Point(16, 23)
        Me.PictureBox_Erstbelegung.Name = "PictureBox_Erstbelegung"
        Me.PictureBox_Erstbelegung.Size = New System.Drawing.Size(24, 14)
        Me.PictureBox_Erstbelegung.TabIndex = 56
        Me.PictureBox_Erstbelegung.TabStop = False
        '
        'Button_DirektBearbeiten
        '
        Me.Button_DirektBearbeiten.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_DirektBearbeiten.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_DirektBearbeiten.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DirektBearbeiten.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_DirektBearbeiten.ForeColor = System.Drawing.Color.White
        Me.Button_DirektBearbeiten.Location = New System.Drawing.Point(759, 575)
        Me.Button_DirektBearbeiten.Name = "Button_DirektBearbeiten"
        Me.Button_DirektBearbeiten.Size = New System.Drawing.Size(141, 26)
        Me.Button_DirektBearbeiten.TabIndex = 53
        Me.Button_DirektBearbeiten.Text = "Name bearbeiten"
        Me.Button_DirektBearbeiten.UseVisualStyleBackColor = False
        '
        'Button_DirektLoeschen
        '
        Me.Button_DirektLoeschen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_DirektLoeschen.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_DirektLoeschen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DirektLoeschen.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_DirektLoeschen.ForeColor = System.Drawing.Color.White
        Me.Button_DirektLoeschen.Location = New System.Drawing.Point(17, 575)
        Me.Button_DirektLoeschen.Name = "Button_DirektLoeschen"
        Me.Button_DirektLoeschen.Size = New System.Drawing.Size(141, 26)
        Me.Button_DirektLoeschen.TabIndex = 54
        Me.Button_DirektLoeschen.Text = "Löschen"
        Me.Button_DirektLoeschen.UseVisualStyleBackColor = False
        '
        'DataGrid_DirTastatur
        '
        Me.DataGrid_DirTastatur.AllowUserToAddRows = False
        Me.DataGrid_DirTastatur.AllowUserToDeleteRows = False
        Me.DataGrid_DirTastatur.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_DirTastatur.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGrid_DirTastatur.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid_DirTastatur.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_DirTastatur.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_DirTastatur.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_DirTastatur.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_DirTastatur.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGrid_DirTastatur.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_DirTastatur.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.D_Key, Me.D_Nr, Me.D_PRL, Me.D_ProdNb, Me.D_OptionEn, Me.D_Text, Me.D_Muehle, Me.D_Rezeptur, Me.D_ISternKaffee, Me.D_Becher, Me.D_Portionen, Me.D_Zaehler})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_DirTastatur.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGrid_DirTastatur.Location = New System.Drawing.Point(17, 178)
        Me.DataGrid_DirTastatur.MultiSelect = False
        Me.DataGrid_DirTastatur.Name = "DataGrid_DirTastatur"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_DirTastatur.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGrid_DirTastatur.RowHeadersVisible = False
        Me.DataGrid_DirTastatur.RowHeadersWidth = 20
        Me.DataGrid_DirTastatur.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_DirTastatur.RowTemplate.Height = 18
        Me.DataGrid_DirTastatur.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_DirTastatur.Size = New System.Drawing.Size(883, 391)
        Me.DataGrid_DirTastatur.TabIndex = 52
        '
        'D_Key
        '
        Me.D_Key.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.D_Key.DataPropertyName = "D_Key"
        Me.D_Key.FillWeight = 30.0!
        Me.D_Key.HeaderText = "Key"
        Me.D_Key.Name = "D_Key"
        Me.D_Key.ReadOnly = True
        Me.D_Key.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.D_Key.Visible = False
        Me.D_Key.Width = 25
        '
        'D_Nr
        '
        Me.D_Nr.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.D_Nr.DataPropertyName = "D_Nr"
        Me.D_Nr.FillWeight = 71.0!
        Me.D_Nr.HeaderText = "Taste"
        Me.D_Nr.Name = "D_Nr"
        Me.D_Nr.ReadOnly = True
        Me.D_Nr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.D_Nr.Width = 40
        '
        'D_PRL
        '
        Me.D_PRL.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.D_PRL.DataPropertyName = "D_PRL"
        Me.D_PRL.FillWeight = 15.0!
        Me.D_PRL.HeaderText = "PRL"
        Me.D_PRL.Name = "D_PRL"
        Me.D_PRL.ReadOnly = True
        Me.D_PRL.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'D_ProdNb
        '
        Me.D_ProdNb.DataPropertyName = "D_ProdNb"
        Me.D_ProdNb.HeaderText = "ProdNb"
        Me.D_ProdNb.Name = "D_ProdNb"
        Me.D_ProdNb.ReadOnly = True
        Me.D_ProdNb.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.D_ProdNb.Visible = False
        '
        'D_OptionEn
        '
        Me.D_OptionEn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.D_OptionEn.DataPropertyName = "D_OptionEn"
        Me.D_OptionEn.FalseValue = "0"
        Me.D_OptionEn.FillWeight = 40.0!
        Me.D_OptionEn.HeaderText = "Option Ein"
        Me.D_OptionEn.IndeterminateValue = "0"
        Me.D_OptionEn.Name = "D_OptionEn"
        Me.D_OptionEn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.D_OptionEn.TrueValue = "1"
        Me.D_OptionEn.Width = 70
        '
        'D_Text
        '
        Me.D_Text.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.D_Text.DataPropertyName = "D_Text"
        Me.D_Text.FillWeight = 70.0!
        Me.D_Text.HeaderText = "Produktname"
        Me.D_Text.Name = "D_Text"
        Me.D_Text.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'D_Muehle
        '
        Me.D_Muehle.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.D_Muehle.DataPropertyName = "D_Muehle"
        Me.D_Muehle.FillWeight = 37.0!
        Me.D_Muehle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Muehle.HeaderText = "Mühle"
        Me.D_Muehle.Name = "D_Muehle"
        Me.D_Muehle.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'D_Rezeptur
        '
        Me.D_Rezeptur.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.D_Rezeptur.DataPropertyName = "D_Rezeptur"
        Me.D_Rezeptur.FillWeight = 75.0!
        Me.D_Rezeptur.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Rezeptur.HeaderText = "Rezeptur"
        Me.D_Rezeptur.MaxDropDownItems = 20
        Me.D_Rezeptur.Name = "D_Rezeptur"
        Me.D_Rezeptur.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'D_ISternKaffee
        '
        Me.D_ISternKaffee.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.D_ISternKaffee.DataPropertyName = "D_ISternKaffee"
        Me.D_ISternKaffee.FalseValue = "0"
        Me.D_ISternKaffee.FillWeight = 1.0!
        Me.D_ISternKaffee.HeaderText = "I* Kaffee"
        Me.D_ISternKaffee.IndeterminateValue = "0"
        Me.D_ISternKaffee.Name = "D_ISternKaffee"
        Me.D_ISternKaffee.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.D_ISternKaffee.TrueValue = "1"
        Me.D_ISternKaffee.Width = 59
        '
        'D_Becher
        '
        Me.D_Becher.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.D_Becher.DataPropertyName = "D_Becher"
        Me.D_Becher.FillWeight = 30.0!
        Me.D_Becher.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Becher.HeaderText = "Becher"
        Me.D_Becher.Name = "D_Becher"
        '
        'D_Portionen
        '
        Me.D_Portionen.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.D_Portionen.DataPropertyName = "D_Portionen"
        Me.D_Portionen.FillWeight = 40.0!
        Me.D_Portionen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Portionen.HeaderText = "Portionen"
        Me.D_Portionen.Name = "D_Portionen"
        '
        'D_Zaehler
        '
        Me.D_Zaehler.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.D_Zaehler.DataPropertyName = "D_Zaehler"
        Me.D_Zaehler.FillWeight = 40.0!
        Me.D_Zaehler.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Zaehler.HeaderText = "Zähler"
        Me.D_Zaehler.Name = "D_Zaehler"
        '
        'ComboBox_Zweitbelegung
        '
        Me.ComboBox_Zweitbelegung.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_Zweitbelegung.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Zweitbelegung.FormattingEnabled = True
        Me.ComboBox_Zweitbelegung.Location = New System.Drawing.Point(423, 27)
        Me.ComboBox_Zweitbelegung.Name = "ComboBox_Zweitbelegung"
        Me.ComboBox_Zweitbelegung.Size = New System.Drawing.Size(64, 23)
        Me.ComboBox_Zweitbelegung.TabIndex = 43
        '
        'ComboBox_ZweitbelegungInvers
        '
        Me.ComboBox_ZweitbelegungInvers.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_ZweitbelegungInvers.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_ZweitbelegungInvers.FormattingEnabled = True
        Me.ComboBox_ZweitbelegungInvers.Location = New System.Drawing.Point(423, 63)
        Me.ComboBox_ZweitbelegungInvers.Name = "ComboBox_ZweitbelegungInvers"
        Me.ComboBox_ZweitbelegungInvers.Size = New System.Drawing.Size(64, 23)
        Me.ComboBox_ZweitbelegungInvers.TabIndex = 38
        '
        'DataGrid_Vorwahl
        '
        Me.DataGrid_Vorwahl.AllowUserToAddRows = False
        Me.DataGrid_Vorwahl.AllowUserToDeleteRows = False
        Me.DataGrid_Vorwahl.AllowUserToResizeRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_Vorwahl.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGrid_Vorwahl.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_Vorwahl.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_Vorwahl.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_Vorwahl.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Vorwahl.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGrid_Vorwahl.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_Vorwahl.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.V_Key, Me.V_Vorwahl})
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_Vorwahl.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGrid_Vorwahl.Location = New System.Drawing.Point(17, 23)
        Me.DataGrid_Vorwahl.MultiSelect = False
        Me.DataGrid_Vorwahl.Name = "DataGrid_Vorwahl"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Vorwahl.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DataGrid_Vorwahl.RowHeadersVisible = False
        Me.DataGrid_Vorwahl.RowHeadersWidth = 20
        Me.DataGrid_Vorwahl.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_Vorwahl.RowTemplate.Height = 18
        Me.DataGrid_Vorwahl.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_Vorwahl.Size = New System.Drawing.Size(253, 149)
        Me.DataGrid_Vorwahl.TabIndex = 5
        '
        'V_Key
        '
        Me.V_Key.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.V_Key.DataPropertyName = "V_Key"
        Me.V_Key.FillWeight = 70.45094!
        Me.V_Key.HeaderText = "Nr."
        Me.V_Key.Name = "V_Key"
        Me.V_Key.ReadOnly = True
        Me.V_Key.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.V_Key.Width = 30
        '
        'V_Vorwahl
        '
        Me.V_Vorwahl.DataPropertyName = "V_Vorwahl"
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.V_Vorwahl.DefaultCellStyle = DataGridViewCellStyle13
        Me.V_Vorwahl.FillWeight = 140.0!
        Me.V_Vorwahl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.V_Vorwahl.HeaderText = "Vorwahl"
        Me.V_Vorwahl.MaxDropDownItems = 20
        Me.V_Vorwahl.Name = "V_Vorwahl"
        '
        'DataSet_Konfigurator
        '
        Me.DataSet_Konfigurator.DataSetName = "DataSet_Konfigurator"
        Me.DataSet_Konfigurator.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'DataSet_BrauG3
        '
        Me.DataSet_BrauG3.DataSetName = "DataSet_BrauG3"
        Me.DataSet_BrauG3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T_TastaturenTableAdapter
        '
        Me.T_TastaturenTableAdapter.ClearBeforeFill = True
        '
        'T_Touch_SeitenTableAdapter
        '
        Me.T_Touch_SeitenTableAdapter.ClearBeforeFill = True
        '
        'T_KeyConvTableAdapter
        '
        Me.T_KeyConvTableAdapter.ClearBeforeFill = True
        '
        'T_ParTableAdapter
        '
        Me.T_ParTableAdapter.ClearBeforeFill = True
        '
        'TKeyConvBindingSource
        '
        Me.TKeyConvBindingSource.DataMember = "T_KeyConv"
        Me.TKeyConvBindingSource.DataSource = Me.DataSet_BrauG3
        '
        'TParBindingSource
        '
        Me.TParBindingSource.DataMember = "T_Par"
        Me.TParBindingSource.DataSource = Me.DataSet_BrauG3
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
        'TTastaturBindingSource
        '
        Me.TTastaturBindingSource.DataMember = "T_Tastaturen"
        Me.TTastaturBindingSource.DataSource = Me.DataSet_BrauG3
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
        'T_Touch_LayoutTableAdapter
        '
        Me.T_Touch_LayoutTableAdapter.ClearBeforeFill = True
        '
        'TTouchDirektwahlBindingSource
        '
        Me.TTouchDirektwahlBindingSource.DataMember = "T_Touch_Direktwahl"
        Me.TTouchDirektwahlBindingSource.DataSource = Me.DataSet_BrauG3
        '
        'T_Touch_DirektwahlTableAdapter
        '
        Me.T_Touch_DirektwahlTableAdapter.ClearBeforeFill = True
        '
        'Tastatur
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMinSize = New System.Drawing.Size(936, 654)
        Me.Controls.Add(Me.TabControl)
        Me.Name = "Tastatur"
        Me.Size = New System.Drawing.Size(936, 654)
        Me.TabControl.ResumeLayout(False)
        Me.Tab_ZehnerTastatur.ResumeLayout(False)
        Me.GroupBox_Tastenwahl.ResumeLayout(False)
        Me.GroupBox_Tastenwahl.PerformLayout()
        CType(Me.DataGrid_Zehner, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Direkttastatur.ResumeLayout(False)
        Me.GroupBox_Tastenbelegung.ResumeLayout(False)
        Me.GroupBox_Legende.ResumeLayout(False)
        Me.GroupBox_Legende.PerformLayout()
        CType(Me.PictureBox_OptZweitbelegung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_OptErstbelegung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Zweitbelegung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Erstbelegung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid_DirTastatur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid_Vorwahl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Konfigurator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TParValsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_BrauG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TKeyConvBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TParBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TMixerVentileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TProdMotorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTastaturBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTouchSeitenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTouchLayoutBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTouchDirektwahlBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
