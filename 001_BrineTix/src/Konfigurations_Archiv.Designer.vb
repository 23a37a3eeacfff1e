<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Konfigurations_Archiv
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl_KonfArchiv = New System.Windows.Forms.TabControl()
        Me.Tab_KonfigurationsArchiv = New System.Windows.Forms.TabPage()
        Me.GroupBox_ArchivBearbeiten = New System.Windows.Forms.GroupBox()
        Me.Button_Laden = New System.Windows.Forms.Button()
        Me.DataGrid_Archiv = New System.Windows.Forms.DataGridView()
        Me.AL_Key = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AL_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AL_Standort = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AL_Beschreibung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AL_Typ = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.AL_Datum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AL_Zeit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AL_Version = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AL_Locked = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.AL_LockPic = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Button_Vorschau = New System.Windows.Forms.Button()
        Me.Button_Loeschen = New System.Windows.Forms.Button()
        Me.GroupBox_KonfigUpdate = New System.Windows.Forms.GroupBox()
        Me.CheckBox_Texte = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Rezepturen = New System.Windows.Forms.CheckBox()
        Me.ProgressBar_Update = New System.Windows.Forms.ProgressBar()
        Me.Label_Konfigurationen = New System.Windows.Forms.Label()
        Me.ComboBox_Typ = New System.Windows.Forms.ComboBox()
        Me.Button_Update = New System.Windows.Forms.Button()
        Me.GroupBox_KonfigurationSpeichern = New System.Windows.Forms.GroupBox()
        Me.Label_Standort = New System.Windows.Forms.Label()
        Me.TextBox_Standort = New System.Windows.Forms.TextBox()
        Me.TextBox_Beschreibung = New System.Windows.Forms.TextBox()
        Me.Button_Speichern = New System.Windows.Forms.Button()
        Me.TextBox_Name = New System.Windows.Forms.TextBox()
        Me.Label_Beschreibung = New System.Windows.Forms.Label()
        Me.Label_Name = New System.Windows.Forms.Label()
        Me.DataSet_Texte = New BrineTix.DataSet_Texte()
        Me.TDatabaseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_BrauG3 = New BrineTix.DataSet_BrauG3()
        Me.T_DatabaseTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter()
        Me.TKonfigArchivBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Konfigurator = New BrineTix.DataSet_Konfigurator()
        Me.T_Archiv_KonfigurationTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_Archiv_KonfigurationTableAdapter()
        Me.TabControl_KonfArchiv.SuspendLayout()
        Me.Tab_KonfigurationsArchiv.SuspendLayout()
        Me.GroupBox_ArchivBearbeiten.SuspendLayout()
        CType(Me.DataGrid_Archiv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_KonfigUpdate.SuspendLayout()
        Me.GroupBox_KonfigurationSpeichern.SuspendLayout()
        CType(Me.DataSet_Texte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TDatabaseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_BrauG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TKonfigArchivBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Konfigurator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl_KonfArchiv
        '
        Me.TabControl_KonfArchiv.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl_KonfArchiv.Controls.Add(Me.Tab_KonfigurationsArchiv)
        Me.TabControl_KonfArchiv.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl_KonfArchiv.HotTrack = True
        Me.TabControl_KonfArchiv.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_KonfArchiv.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl_KonfArchiv.Name = "TabControl_KonfArchiv"
        Me.TabControl_KonfArchiv.SelectedIndex = 0
        Me.TabControl_KonfArchiv.Size = New System.Drawing.Size(936, 654)
        Me.TabControl_KonfArchiv.TabIndex = 20
        Me.TabControl_KonfArchiv.TabStop = False
        '
        'Tab_KonfigurationsArchiv
        '
        Me.Tab_KonfigurationsArchiv.AutoScroll = True
        Me.Tab_KonfigurationsArchiv.Controls.Add(Me.GroupBox_ArchivBearbeiten)
        Me.Tab_KonfigurationsArchiv.Controls.Add(Me.GroupBox_KonfigUpdate)
        Me.Tab_KonfigurationsArchiv.Controls.Add(Me.GroupBox_KonfigurationSpeichern)
        Me.Tab_KonfigurationsArchiv.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_KonfigurationsArchiv.Location = New System.Drawing.Point(4, 24)
        Me.Tab_KonfigurationsArchiv.Margin = New System.Windows.Forms.Padding(0)
        Me.Tab_KonfigurationsArchiv.Name = "Tab_KonfigurationsArchiv"
        Me.Tab_KonfigurationsArchiv.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_KonfigurationsArchiv.Size = New System.Drawing.Size(928, 626)
        Me.Tab_KonfigurationsArchiv.TabIndex = 0
        Me.Tab_KonfigurationsArchiv.Text = "Konfigurations-Archiv"
        Me.Tab_KonfigurationsArchiv.UseVisualStyleBackColor = True
        '
        'GroupBox_ArchivBearbeiten
        '
        Me.GroupBox_ArchivBearbeiten.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_ArchivBearbeiten.Controls.Add(Me.Button_Laden)
        Me.GroupBox_ArchivBearbeiten.Controls.Add(Me.DataGrid_Archiv)
        Me.GroupBox_ArchivBearbeiten.Controls.Add(Me.Button_Vorschau)
        Me.GroupBox_ArchivBearbeiten.Controls.Add(Me.Button_Loeschen)
        Me.GroupBox_ArchivBearbeiten.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.GroupBox_ArchivBearbeiten.Location = New System.Drawing.Point(9, 95)
        Me.GroupBox_ArchivBearbeiten.Name = "GroupBox_ArchivBearbeiten"
        Me.GroupBox_ArchivBearbeiten.Size = New System.Drawing.Size(913, 431)
        Me.GroupBox_ArchivBearbeiten.TabIndex = 0
        Me.GroupBox_ArchivBearbeiten.TabStop = False
        Me.GroupBox_ArchivBearbeiten.Text = "Archiv bearbeiten"
        '
        'Button_Laden
        '
        Me.Button_Laden.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Laden.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Laden.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Laden.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Laden.ForeColor = System.Drawing.Color.White
        Me.Button_Laden.Location = New System.Drawing.Point(755, 389)
        Me.Button_Laden.Name = "Button_Laden"
        Me.Button_Laden.Size = New System.Drawing.Size(141, 26)
        Me.Button_Laden.TabIndex = 10
        Me.Button_Laden.Text = "Laden"
        Me.Button_Laden.UseVisualStyleBackColor = False
        '
        'DataGrid_Archiv
        '
        Me.DataGrid_Archiv.AllowUserToAddRows = False
        Me.DataGrid_Archiv.AllowUserToDeleteRows = False
        Me.DataGrid_Archiv.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_Archiv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGrid_Archiv.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid_Archiv.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_Archiv.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_Archiv.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_Archiv.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.DataGrid_Archiv.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Archiv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGrid_Archiv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_Archiv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AL_Key, Me.AL_Name, Me.AL_Standort, Me.AL_Beschreibung, Me.AL_Typ, Me.AL_Datum, Me.AL_Zeit, Me.AL_Version, Me.AL_Locked, Me.AL_LockPic})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_Archiv.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGrid_Archiv.Location = New System.Drawing.Point(18, 32)
        Me.DataGrid_Archiv.MultiSelect = False
        Me.DataGrid_Archiv.Name = "DataGrid_Archiv"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Archiv.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGrid_Archiv.RowHeadersVisible = False
        Me.DataGrid_Archiv.RowHeadersWidth = 20
        Me.DataGrid_Archiv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_Archiv.RowTemplate.Height = 18
        Me.DataGrid_Archiv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_Archiv.Size = New System.Drawing.Size(878, 351)
        Me.DataGrid_Archiv.TabIndex = 5
        '
        'AL_Key
        '
        Me.AL_Key.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.AL_Key.DataPropertyName = "AL_Key"
        Me.AL_Key.FillWeight = 30.0!
        Me.AL_Key.HeaderText = "Nr"
        Me.AL_Key.Name = "AL_Key"
        Me.AL_Key.ReadOnly = True
        Me.AL_Key.Width = 26
        '
        'AL_Name
        '
        Me.AL_Name.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.AL_Name.DataPropertyName = "AL_Name"
        Me.AL_Name.FillWeight = 70.0!
        Me.AL_Name.HeaderText = "Name"
        Me.AL_Name.MaxInputLength = 8
        Me.AL_Name.Name = "AL_Name"
        '
        'AL_Standort
        '
        Me.AL_Standort.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.AL_Standort.DataPropertyName = "AL_Standort"
        Me.AL_Standort.FillWeight = 110.0!
        Me.AL_Standort.HeaderText = "Standort"
        Me.AL_Standort.MaxInputLength = 20
        Me.AL_Standort.Name = "AL_Standort"
        '
        'AL_Beschreibung
        '
        Me.AL_Beschreibung.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.AL_Beschreibung.DataPropertyName = "AL_Beschreibung"
        Me.AL_Beschreibung.FillWeight = 130.0!
        Me.AL_Beschreibung.HeaderText = "Beschreibung"
        Me.AL_Beschreibung.Name = "AL_Beschreibung"
        '
        'AL_Typ
        '
        Me.AL_Typ.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.AL_Typ.DataPropertyName = "AL_Typ"
        Me.AL_Typ.FillWeight = 65.0!
        Me.AL_Typ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AL_Typ.HeaderText = "Typ"
        Me.AL_Typ.Name = "AL_Typ"
        Me.AL_Typ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'AL_Datum
        '
        Me.AL_Datum.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.AL_Datum.DataPropertyName = "AL_Datum"
        Me.AL_Datum.FillWeight = 50.0!
        Me.AL_Datum.HeaderText = "Datum"
        Me.AL_Datum.Name = "AL_Datum"
        Me.AL_Datum.ReadOnly = True
        '
        'AL_Zeit
        '
        Me.AL_Zeit.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.AL_Zeit.DataPropertyName = "AL_Zeit"
        Me.AL_Zeit.FillWeight = 50.0!
        Me.AL_Zeit.HeaderText = "Zeit"
        Me.AL_Zeit.Name = "AL_Zeit"
        Me.AL_Zeit.ReadOnly = True
        '
        'AL_Version
        '
        Me.AL_Version.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.AL_Version.DataPropertyName = "AL_Version"
        Me.AL_Version.FillWeight = 95.0!
        Me.AL_Version.HeaderText = "Version"
        Me.AL_Version.Name = "AL_Version"
        Me.AL_Version.ReadOnly = True
        '
        'AL_Locked
        '
        Me.AL_Locked.DataPropertyName = "AL_Locked"
        Me.AL_Locked.HeaderText = "Locked"
        Me.AL_Locked.Name = "AL_Locked"
        Me.AL_Locked.Visible = False
        '
        'AL_LockPic
        '
        Me.AL_LockPic.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.AL_LockPic.DataPropertyName = "AL_LockPic"
        Me.AL_LockPic.FillWeight = 20.0!
        Me.AL_LockPic.HeaderText = "Lock"
        Me.AL_LockPic.Name = "AL_LockPic"
        '
        'Button_Vorschau
        '
        Me.Button_Vorschau.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_Vorschau.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Vorschau.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Vorschau.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Vorschau.ForeColor = System.Drawing.Color.White
        Me.Button_Vorschau.Location = New System.Drawing.Point(18, 389)
        Me.Button_Vorschau.Name = "Button_Vorschau"
        Me.Button_Vorschau.Size = New System.Drawing.Size(141, 26)
        Me.Button_Vorschau.TabIndex = 12
        Me.Button_Vorschau.Text = "Vorschau"
        Me.Button_Vorschau.UseVisualStyleBackColor = False
        '
        'Button_Loeschen
        '
        Me.Button_Loeschen.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button_Loeschen.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Loeschen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Loeschen.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Loeschen.ForeColor = System.Drawing.Color.White
        Me.Button_Loeschen.Location = New System.Drawing.Point(392, 389)
        Me.Button_Loeschen.Name = "Button_Loeschen"
        Me.Button_Loeschen.Size = New System.Drawing.Size(141, 26)
        Me.Button_Loeschen.TabIndex = 11
        Me.Button_Loeschen.Text = "Löschen"
        Me.Button_Loeschen.UseVisualStyleBackColor = False
        '
        'GroupBox_KonfigUpdate
        '
        Me.GroupBox_KonfigUpdate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_KonfigUpdate.Controls.Add(Me.CheckBox_Texte)
        Me.GroupBox_KonfigUpdate.Controls.Add(Me.CheckBox_Rezepturen)
        Me.GroupBox_KonfigUpdate.Controls.Add(Me.ProgressBar_Update)
        Me.GroupBox_KonfigUpdate.Controls.Add(Me.Label_Konfigurationen)
        Me.GroupBox_KonfigUpdate.Controls.Add(Me.ComboBox_Typ)
        Me.GroupBox_KonfigUpdate.Controls.Add(Me.Button_Update)
        Me.GroupBox_KonfigUpdate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_KonfigUpdate.Location = New System.Drawing.Point(6, 532)
        Me.GroupBox_KonfigUpdate.Name = "GroupBox_KonfigUpdate"
        Me.GroupBox_KonfigUpdate.Size = New System.Drawing.Size(916, 88)
        Me.GroupBox_KonfigUpdate.TabIndex = 4
        Me.GroupBox_KonfigUpdate.TabStop = False
        Me.GroupBox_KonfigUpdate.Text = "Konfigurationen Update"
        '
        'CheckBox_Texte
        '
        Me.CheckBox_Texte.AutoSize = True
        Me.CheckBox_Texte.Location = New System.Drawing.Point(196, 51)
        Me.CheckBox_Texte.Name = "CheckBox_Texte"
        Me.CheckBox_Texte.Size = New System.Drawing.Size(163, 19)
        Me.CheckBox_Texte.TabIndex = 56
        Me.CheckBox_Texte.Text = "Update aller Anzeigetexte"
        Me.CheckBox_Texte.UseVisualStyleBackColor = True
        '
        'CheckBox_Rezepturen
        '
        Me.CheckBox_Rezepturen.AutoSize = True
        Me.CheckBox_Rezepturen.Checked = True
        Me.CheckBox_Rezepturen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Rezepturen.Location = New System.Drawing.Point(196, 26)
        Me.CheckBox_Rezepturen.Name = "CheckBox_Rezepturen"
        Me.CheckBox_Rezepturen.Size = New System.Drawing.Size(258, 19)
        Me.CheckBox_Rezepturen.TabIndex = 55
        Me.CheckBox_Rezepturen.Text = "Update aller Rezepturen und Dosierungen"
        Me.CheckBox_Rezepturen.UseVisualStyleBackColor = True
        '
        'ProgressBar_Update
        '
        Me.ProgressBar_Update.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar_Update.ForeColor = System.Drawing.Color.Green
        Me.ProgressBar_Update.Location = New System.Drawing.Point(758, 23)
        Me.ProgressBar_Update.Maximum = 1000
        Me.ProgressBar_Update.Name = "ProgressBar_Update"
        Me.ProgressBar_Update.Size = New System.Drawing.Size(141, 17)
        Me.ProgressBar_Update.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar_Update.TabIndex = 54
        '
        'Label_Konfigurationen
        '
        Me.Label_Konfigurationen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label_Konfigurationen.AutoSize = True
        Me.Label_Konfigurationen.Location = New System.Drawing.Point(15, 25)
        Me.Label_Konfigurationen.Name = "Label_Konfigurationen"
        Me.Label_Konfigurationen.Size = New System.Drawing.Size(97, 15)
        Me.Label_Konfigurationen.TabIndex = 53
        Me.Label_Konfigurationen.Text = "Konfigurationen:"
        '
        'ComboBox_Typ
        '
        Me.ComboBox_Typ.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_Typ.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Typ.FormattingEnabled = True
        Me.ComboBox_Typ.Location = New System.Drawing.Point(18, 46)
        Me.ComboBox_Typ.Name = "ComboBox_Typ"
        Me.ComboBox_Typ.Size = New System.Drawing.Size(146, 23)
        Me.ComboBox_Typ.TabIndex = 52
        '
        'Button_Update
        '
        Me.Button_Update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Update.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Update.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Update.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Update.ForeColor = System.Drawing.Color.White
        Me.Button_Update.Location = New System.Drawing.Point(758, 46)
        Me.Button_Update.Name = "Button_Update"
        Me.Button_Update.Size = New System.Drawing.Size(141, 26)
        Me.Button_Update.TabIndex = 46
        Me.Button_Update.Text = "Update"
        Me.Button_Update.UseVisualStyleBackColor = False
        '
        'GroupBox_KonfigurationSpeichern
        '
        Me.GroupBox_KonfigurationSpeichern.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_KonfigurationSpeichern.Controls.Add(Me.Label_Standort)
        Me.GroupBox_KonfigurationSpeichern.Controls.Add(Me.TextBox_Standort)
        Me.GroupBox_KonfigurationSpeichern.Controls.Add(Me.TextBox_Beschreibung)
        Me.GroupBox_KonfigurationSpeichern.Controls.Add(Me.Button_Speichern)
        Me.GroupBox_KonfigurationSpeichern.Controls.Add(Me.TextBox_Name)
        Me.GroupBox_KonfigurationSpeichern.Controls.Add(Me.Label_Beschreibung)
        Me.GroupBox_KonfigurationSpeichern.Controls.Add(Me.Label_Name)
        Me.GroupBox_KonfigurationSpeichern.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.GroupBox_KonfigurationSpeichern.Location = New System.Drawing.Point(9, 6)
        Me.GroupBox_KonfigurationSpeichern.Name = "GroupBox_KonfigurationSpeichern"
        Me.GroupBox_KonfigurationSpeichern.Size = New System.Drawing.Size(913, 83)
        Me.GroupBox_KonfigurationSpeichern.TabIndex = 1
        Me.GroupBox_KonfigurationSpeichern.TabStop = False
        Me.GroupBox_KonfigurationSpeichern.Text = "Konfiguration speichern"
        '
        'Label_Standort
        '
        Me.Label_Standort.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label_Standort.AutoSize = True
        Me.Label_Standort.Location = New System.Drawing.Point(249, 24)
        Me.Label_Standort.Name = "Label_Standort"
        Me.Label_Standort.Size = New System.Drawing.Size(56, 15)
        Me.Label_Standort.TabIndex = 25
        Me.Label_Standort.Text = "Standort:"
        '
        'TextBox_Standort
        '
        Me.TextBox_Standort.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Standort.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Standort.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Standort.Location = New System.Drawing.Point(326, 21)
        Me.TextBox_Standort.MaxLength = 20
        Me.TextBox_Standort.Name = "TextBox_Standort"
        Me.TextBox_Standort.Size = New System.Drawing.Size(207, 21)
        Me.TextBox_Standort.TabIndex = 24
        '
        'TextBox_Beschreibung
        '
        Me.TextBox_Beschreibung.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Beschreibung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Beschreibung.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Beschreibung.Location = New System.Drawing.Point(105, 46)
        Me.TextBox_Beschreibung.Name = "TextBox_Beschreibung"
        Me.TextBox_Beschreibung.Size = New System.Drawing.Size(428, 21)
        Me.TextBox_Beschreibung.TabIndex = 23
        '
        'Button_Speichern
        '
        Me.Button_Speichern.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Speichern.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Speichern.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Speichern.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Speichern.ForeColor = System.Drawing.Color.White
        Me.Button_Speichern.Location = New System.Drawing.Point(752, 41)
        Me.Button_Speichern.Name = "Button_Speichern"
        Me.Button_Speichern.Size = New System.Drawing.Size(141, 26)
        Me.Button_Speichern.TabIndex = 19
        Me.Button_Speichern.Text = "Speichern"
        Me.Button_Speichern.UseVisualStyleBackColor = False
        '
        'TextBox_Name
        '
        Me.TextBox_Name.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Name.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Name.Location = New System.Drawing.Point(105, 21)
        Me.TextBox_Name.MaxLength = 8
        Me.TextBox_Name.Name = "TextBox_Name"
        Me.TextBox_Name.Size = New System.Drawing.Size(126, 21)
        Me.TextBox_Name.TabIndex = 20
        '
        'Label_Beschreibung
        '
        Me.Label_Beschreibung.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label_Beschreibung.AutoSize = True
        Me.Label_Beschreibung.Location = New System.Drawing.Point(12, 49)
        Me.Label_Beschreibung.Name = "Label_Beschreibung"
        Me.Label_Beschreibung.Size = New System.Drawing.Size(87, 15)
        Me.Label_Beschreibung.TabIndex = 22
        Me.Label_Beschreibung.Text = "Beschreibung:"
        '
        'Label_Name
        '
        Me.Label_Name.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label_Name.AutoSize = True
        Me.Label_Name.Location = New System.Drawing.Point(12, 24)
        Me.Label_Name.Name = "Label_Name"
        Me.Label_Name.Size = New System.Drawing.Size(44, 15)
        Me.Label_Name.TabIndex = 21
        Me.Label_Name.Text = "Name:"
        '
        'DataSet_Texte
        '
        Me.DataSet_Texte.DataSetName = "DataSet_Texte"
        Me.DataSet_Texte.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TDatabaseBindingSource
        '
        Me.TDatabaseBindingSource.DataMember = "T_Database"
        Me.TDatabaseBindingSource.DataSource = Me.DataSet_BrauG3
        '
        'DataSet_BrauG3
        '
        Me.DataSet_BrauG3.DataSetName = "DataSet_BrauG3"
        Me.DataSet_BrauG3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T_DatabaseTableAdapter
        '
        Me.T_DatabaseTableAdapter.ClearBeforeFill = True
        '
        'TKonfigArchivBindingSource
        '
        Me.TKonfigArchivBindingSource.DataMember = "T_Archiv_Konfiguration"
        Me.TKonfigArchivBindingSource.DataSource = Me.DataSet_Konfigurator
        '
        'DataSet_Konfigurator
        '
        Me.DataSet_Konfigurator.DataSetName = "DataSet_Konfigurator"
        Me.DataSet_Konfigurator.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T_Archiv_KonfigurationTableAdapter
        '
        Me.T_Archiv_KonfigurationTableAdapter.ClearBeforeFill = True
        '
        'Konfigurations_Archiv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMinSize = New System.Drawing.Size(936, 654)
        Me.Controls.Add(Me.TabControl_KonfArchiv)
        Me.Name = "Konfigurations_Archiv"
        Me.Size = New System.Drawing.Size(936, 654)
        Me.TabControl_KonfArchiv.ResumeLayout(False)
        Me.Tab_KonfigurationsArchiv.ResumeLayout(False)
        Me.GroupBox_ArchivBearbeiten.ResumeLayout(False)
        CType(Me.DataGrid_Archiv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_KonfigUpdate.ResumeLayout(False)
        Me.GroupBox_KonfigUpdate.PerformLayout()
        Me.GroupBox_KonfigurationSpeichern.ResumeLayout(False)
        Me.GroupBox_KonfigurationSpeichern.PerformLayout()
        CType(Me.DataSet_Texte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDatabaseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_BrauG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TKonfigArchivBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Konfigurator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl_KonfArchiv As System.Windows.Forms.TabControl
    Friend WithEvents Tab_KonfigurationsArchiv As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox_ArchivBearbeiten As System.Windows.Forms.GroupBox
    Friend WithEvents Button_Loeschen As System.Windows.Forms.Button
    Friend WithEvents Button_Laden As System.Windows.Forms.Button
    Friend WithEvents DataGrid_Archiv As System.Windows.Forms.DataGridView
    Friend WithEvents TKonfigArchivBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Konfigurator As BrineTix.DataSet_Konfigurator
    Friend WithEvents T_Archiv_KonfigurationTableAdapter As BrineTix.DataSet_KonfiguratorTableAdapters.T_Archiv_KonfigurationTableAdapter
    Friend WithEvents TextBox_Beschreibung As System.Windows.Forms.TextBox
    Friend WithEvents Label_Beschreibung As System.Windows.Forms.Label
    Friend WithEvents Label_Name As System.Windows.Forms.Label
    Friend WithEvents TextBox_Name As System.Windows.Forms.TextBox
    Friend WithEvents Button_Speichern As System.Windows.Forms.Button
    Friend WithEvents GroupBox_KonfigurationSpeichern As System.Windows.Forms.GroupBox
    Friend WithEvents TDatabaseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_BrauG3 As BrineTix.DataSet_BrauG3
    Friend WithEvents T_DatabaseTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter
    Friend WithEvents GroupBox_KonfigUpdate As System.Windows.Forms.GroupBox
    Friend WithEvents Button_Update As System.Windows.Forms.Button
    Friend WithEvents Label_Konfigurationen As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Typ As System.Windows.Forms.ComboBox
    Friend WithEvents DataSet_Texte As BrineTix.DataSet_Texte
    Friend WithEvents ProgressBar_Update As System.Windows.Forms.ProgressBar
    Friend WithEvents Label_Standort As System.Windows.Forms.Label
    Friend WithEvents TextBox_Standort As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_Texte As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Rezepturen As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Vorschau As System.Windows.Forms.Button
    Friend WithEvents AL_Key As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AL_Name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AL_Standort As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AL_Beschreibung As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AL_Typ As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents AL_Datum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AL_Zeit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AL_Version As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AL_Locked As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents AL_LockPic As System.Windows.Forms.DataGridViewImageColumn
End Class
