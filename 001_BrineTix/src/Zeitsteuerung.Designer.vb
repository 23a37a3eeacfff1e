<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Zeitsteuerung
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
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.Tab_Zeitsteuerung = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox_Spuelung = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Testkaffee = New System.Windows.Forms.ComboBox()
        Me.Label_Testkaffee = New System.Windows.Forms.Label()
        Me.DataGrid_Spuelung = New System.Windows.Forms.DataGridView()
        Me.SpuelungTag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SpuelungOnOff = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_Minute = New System.Windows.Forms.TextBox()
        Me.TextBox_Stunde = New System.Windows.Forms.TextBox()
        Me.Label_Spuelzeit = New System.Windows.Forms.Label()
        Me.GroupBox_FreiNacht = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Zeitsteuerung = New System.Windows.Forms.ComboBox()
        Me.Label_ZeitsteuerungVon = New System.Windows.Forms.Label()
        Me.DataGrid_FreiNacht = New System.Windows.Forms.DataGridView()
        Me.Tag_Name1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FreiNacht_on1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FreiNacht_off1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FlushEn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DayNb1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TimeOn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TimeOff1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TTimeControlBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_BrauG3 = New BrineTix.DataSet_BrauG3()
        Me.TParValsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Konfigurator = New BrineTix.DataSet_Konfigurator()
        Me.T_ParValsTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_ParValsTableAdapter()
        Me.T_TimeControlTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_TimeControlTableAdapter()
        Me.TParBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_ParTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_ParTableAdapter()
        Me.TabControl.SuspendLayout()
        Me.Tab_Zeitsteuerung.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox_Spuelung.SuspendLayout()
        CType(Me.DataGrid_Spuelung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_FreiNacht.SuspendLayout()
        CType(Me.DataGrid_FreiNacht, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTimeControlBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_BrauG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TParValsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Konfigurator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TParBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl.Controls.Add(Me.Tab_Zeitsteuerung)
        Me.TabControl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl.HotTrack = True
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(936, 654)
        Me.TabControl.TabIndex = 21
        Me.TabControl.TabStop = False
        '
        'Tab_Zeitsteuerung
        '
        Me.Tab_Zeitsteuerung.AutoScroll = True
        Me.Tab_Zeitsteuerung.Controls.Add(Me.TableLayoutPanel1)
        Me.Tab_Zeitsteuerung.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Zeitsteuerung.Location = New System.Drawing.Point(4, 24)
        Me.Tab_Zeitsteuerung.Margin = New System.Windows.Forms.Padding(0)
        Me.Tab_Zeitsteuerung.Name = "Tab_Zeitsteuerung"
        Me.Tab_Zeitsteuerung.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Zeitsteuerung.Size = New System.Drawing.Size(928, 626)
        Me.Tab_Zeitsteuerung.TabIndex = 0
        Me.Tab_Zeitsteuerung.Text = "Zeitsteuerung"
        Me.Tab_Zeitsteuerung.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.99448!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 54.00552!))
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox_Spuelung, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox_FreiNacht, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(922, 620)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'GroupBox_Spuelung
        '
        Me.GroupBox_Spuelung.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Spuelung.Controls.Add(Me.ComboBox_Testkaffee)
        Me.GroupBox_Spuelung.Controls.Add(Me.Label_Testkaffee)
        Me.GroupBox_Spuelung.Controls.Add(Me.DataGrid_Spuelung)
        Me.GroupBox_Spuelung.Controls.Add(Me.Label1)
        Me.GroupBox_Spuelung.Controls.Add(Me.TextBox_Minute)
        Me.GroupBox_Spuelung.Controls.Add(Me.TextBox_Stunde)
        Me.GroupBox_Spuelung.Controls.Add(Me.Label_Spuelzeit)
        Me.GroupBox_Spuelung.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.GroupBox_Spuelung.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Spuelung.Name = "GroupBox_Spuelung"
        Me.GroupBox_Spuelung.Size = New System.Drawing.Size(418, 232)
        Me.GroupBox_Spuelung.TabIndex = 0
        Me.GroupBox_Spuelung.TabStop = False
        Me.GroupBox_Spuelung.Text = "Spülung"
        '
        'ComboBox_Testkaffee
        '
        Me.ComboBox_Testkaffee.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_Testkaffee.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Testkaffee.FormattingEnabled = True
        Me.ComboBox_Testkaffee.Location = New System.Drawing.Point(318, 29)
        Me.ComboBox_Testkaffee.Name = "ComboBox_Testkaffee"
        Me.ComboBox_Testkaffee.Size = New System.Drawing.Size(53, 23)
        Me.ComboBox_Testkaffee.TabIndex = 21
        '
        'Label_Testkaffee
        '
        Me.Label_Testkaffee.AutoSize = True
        Me.Label_Testkaffee.Location = New System.Drawing.Point(244, 33)
        Me.Label_Testkaffee.Name = "Label_Testkaffee"
        Me.Label_Testkaffee.Size = New System.Drawing.Size(66, 15)
        Me.Label_Testkaffee.TabIndex = 22
        Me.Label_Testkaffee.Text = "Testkaffee:"
        '
        'DataGrid_Spuelung
        '
        Me.DataGrid_Spuelung.AllowUserToAddRows = False
        Me.DataGrid_Spuelung.AllowUserToDeleteRows = False
        Me.DataGrid_Spuelung.AllowUserToResizeRows = False
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_Spuelung.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle33
        Me.DataGrid_Spuelung.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid_Spuelung.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_Spuelung.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_Spuelung.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_Spuelung.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle34.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Spuelung.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle34
        Me.DataGrid_Spuelung.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_Spuelung.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SpuelungTag, Me.SpuelungOnOff})
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_Spuelung.DefaultCellStyle = DataGridViewCellStyle35
        Me.DataGrid_Spuelung.Location = New System.Drawing.Point(48, 64)
        Me.DataGrid_Spuelung.MultiSelect = False
        Me.DataGrid_Spuelung.Name = "DataGrid_Spuelung"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle36.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Spuelung.RowHeadersDefaultCellStyle = DataGridViewCellStyle36
        Me.DataGrid_Spuelung.RowHeadersVisible = False
        Me.DataGrid_Spuelung.RowHeadersWidth = 20
        Me.DataGrid_Spuelung.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_Spuelung.RowTemplate.Height = 18
        Me.DataGrid_Spuelung.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGrid_Spuelung.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_Spuelung.Size = New System.Drawing.Size(323, 147)
        Me.DataGrid_Spuelung.TabIndex = 18
        '
        'SpuelungTag
        '
        Me.SpuelungTag.DataPropertyName = "SpuelungTag"
        Me.SpuelungTag.HeaderText = "Tag"
        Me.SpuelungTag.Name = "SpuelungTag"
        Me.SpuelungTag.ReadOnly = True
        Me.SpuelungTag.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'SpuelungOnOff
        '
        Me.SpuelungOnOff.DataPropertyName = "SpuelungOnOff"
        Me.SpuelungOnOff.FalseValue = "0"
        Me.SpuelungOnOff.HeaderText = "OnOff"
        Me.SpuelungOnOff.IndeterminateValue = "0"
        Me.SpuelungOnOff.Name = "SpuelungOnOff"
        Me.SpuelungOnOff.TrueValue = "1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(181, 33)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(10, 15)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = ":"
        '
        'TextBox_Minute
        '
        Me.TextBox_Minute.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Minute.Location = New System.Drawing.Point(191, 30)
        Me.TextBox_Minute.MaxLength = 2
        Me.TextBox_Minute.Name = "TextBox_Minute"
        Me.TextBox_Minute.Size = New System.Drawing.Size(26, 21)
        Me.TextBox_Minute.TabIndex = 16
        '
        'TextBox_Stunde
        '
        Me.TextBox_Stunde.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Stunde.Location = New System.Drawing.Point(155, 30)
        Me.TextBox_Stunde.MaxLength = 2
        Me.TextBox_Stunde.Name = "TextBox_Stunde"
        Me.TextBox_Stunde.Size = New System.Drawing.Size(26, 21)
        Me.TextBox_Stunde.TabIndex = 15
        '
        'Label_Spuelzeit
        '
        Me.Label_Spuelzeit.AutoSize = True
        Me.Label_Spuelzeit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Spuelzeit.Location = New System.Drawing.Point(48, 33)
        Me.Label_Spuelzeit.Name = "Label_Spuelzeit"
        Me.Label_Spuelzeit.Size = New System.Drawing.Size(53, 15)
        Me.Label_Spuelzeit.TabIndex = 0
        Me.Label_Spuelzeit.Text = "Spülzeit:"
        '
        'GroupBox_FreiNacht
        '
        Me.GroupBox_FreiNacht.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_FreiNacht.Controls.Add(Me.ComboBox_Zeitsteuerung)
        Me.GroupBox_FreiNacht.Controls.Add(Me.Label_ZeitsteuerungVon)
        Me.GroupBox_FreiNacht.Controls.Add(Me.DataGrid_FreiNacht)
        Me.GroupBox_FreiNacht.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.GroupBox_FreiNacht.Location = New System.Drawing.Point(427, 3)
        Me.GroupBox_FreiNacht.Name = "GroupBox_FreiNacht"
        Me.GroupBox_FreiNacht.Size = New System.Drawing.Size(492, 232)
        Me.GroupBox_FreiNacht.TabIndex = 1
        Me.GroupBox_FreiNacht.TabStop = False
        Me.GroupBox_FreiNacht.Text = "Freiverkauf / Nachtabsenkung"
        '
        'ComboBox_Zeitsteuerung
        '
        Me.ComboBox_Zeitsteuerung.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_Zeitsteuerung.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Zeitsteuerung.FormattingEnabled = True
        Me.ComboBox_Zeitsteuerung.Location = New System.Drawing.Point(192, 29)
        Me.ComboBox_Zeitsteuerung.Name = "ComboBox_Zeitsteuerung"
        Me.ComboBox_Zeitsteuerung.Size = New System.Drawing.Size(146, 23)
        Me.ComboBox_Zeitsteuerung.TabIndex = 13
        '
        'Label_ZeitsteuerungVon
        '
        Me.Label_ZeitsteuerungVon.AutoSize = True
        Me.Label_ZeitsteuerungVon.Location = New System.Drawing.Point(49, 33)
        Me.Label_ZeitsteuerungVon.Name = "Label_ZeitsteuerungVon"
        Me.Label_ZeitsteuerungVon.Size = New System.Drawing.Size(108, 15)
        Me.Label_ZeitsteuerungVon.TabIndex = 9
        Me.Label_ZeitsteuerungVon.Text = "Zeitsteuerung von:"
        '
        'DataGrid_FreiNacht
        '
        Me.DataGrid_FreiNacht.AllowUserToAddRows = False
        Me.DataGrid_FreiNacht.AllowUserToDeleteRows = False
        Me.DataGrid_FreiNacht.AllowUserToResizeRows = False
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_FreiNacht.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle37
        Me.DataGrid_FreiNacht.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid_FreiNacht.AutoGenerateColumns = False
        Me.DataGrid_FreiNacht.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_FreiNacht.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_FreiNacht.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_FreiNacht.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_FreiNacht.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle38
        Me.DataGrid_FreiNacht.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_FreiNacht.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Tag_Name1, Me.FreiNacht_on1, Me.FreiNacht_off1, Me.FlushEn1, Me.DayNb1, Me.TimeOn1, Me.TimeOff1})
        Me.DataGrid_FreiNacht.DataSource = Me.TTimeControlBindingSource
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_FreiNacht.DefaultCellStyle = DataGridViewCellStyle39
        Me.DataGrid_FreiNacht.Location = New System.Drawing.Point(52, 64)
        Me.DataGrid_FreiNacht.MultiSelect = False
        Me.DataGrid_FreiNacht.Name = "DataGrid_FreiNacht"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle40.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle40.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_FreiNacht.RowHeadersDefaultCellStyle = DataGridViewCellStyle40
        Me.DataGrid_FreiNacht.RowHeadersVisible = False
        Me.DataGrid_FreiNacht.RowHeadersWidth = 20
        Me.DataGrid_FreiNacht.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_FreiNacht.RowTemplate.Height = 18
        Me.DataGrid_FreiNacht.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGrid_FreiNacht.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_FreiNacht.Size = New System.Drawing.Size(393, 147)
        Me.DataGrid_FreiNacht.TabIndex = 6
        '
        'Tag_Name1
        '
        Me.Tag_Name1.DataPropertyName = "Tag_Name"
        Me.Tag_Name1.HeaderText = "Tag"
        Me.Tag_Name1.Name = "Tag_Name1"
        Me.Tag_Name1.ReadOnly = True
        Me.Tag_Name1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'FreiNacht_on1
        '
        Me.FreiNacht_on1.DataPropertyName = "FreiNacht_on"
        DataGridViewCellStyle41.NullValue = Nothing
        Me.FreiNacht_on1.DefaultCellStyle = DataGridViewCellStyle41
        Me.FreiNacht_on1.HeaderText = "FreiNacht_on"
        Me.FreiNacht_on1.Name = "FreiNacht_on1"
        Me.FreiNacht_on1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'FreiNacht_off1
        '
        Me.FreiNacht_off1.DataPropertyName = "FreiNacht_off"
        DataGridViewCellStyle42.NullValue = Nothing
        Me.FreiNacht_off1.DefaultCellStyle = DataGridViewCellStyle42
        Me.FreiNacht_off1.HeaderText = "FreiNacht_off"
        Me.FreiNacht_off1.Name = "FreiNacht_off1"
        Me.FreiNacht_off1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'FlushEn1
        '
        Me.FlushEn1.DataPropertyName = "FlushEn"
        Me.FlushEn1.HeaderText = "FlushEn"
        Me.FlushEn1.Name = "FlushEn1"
        Me.FlushEn1.Visible = False
        '
        'DayNb1
        '
        Me.DayNb1.DataPropertyName = "DayNb"
        Me.DayNb1.HeaderText = "DayNb"
        Me.DayNb1.Name = "DayNb1"
        Me.DayNb1.Visible = False
        '
        'TimeOn1
        '
        Me.TimeOn1.DataPropertyName = "TimeOn"
        Me.TimeOn1.HeaderText = "TimeOn"
        Me.TimeOn1.Name = "TimeOn1"
        Me.TimeOn1.Visible = False
        '
        'TimeOff1
        '
        Me.TimeOff1.DataPropertyName = "TimeOff"
        Me.TimeOff1.HeaderText = "TimeOff"
        Me.TimeOff1.Name = "TimeOff1"
        Me.TimeOff1.Visible = False
        '
        'TTimeControlBindingSource
        '
        Me.TTimeControlBindingSource.DataMember = "T_TimeControl"
        Me.TTimeControlBindingSource.DataSource = Me.DataSet_BrauG3
        '
        'DataSet_BrauG3
        '
        Me.DataSet_BrauG3.DataSetName = "DataSet_BrauG3"
        Me.DataSet_BrauG3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TParValsBindingSource
        '
        Me.TParValsBindingSource.DataMember = "T_ParVals"
        Me.TParValsBindingSource.DataSource = Me.DataSet_Konfigurator
        '
        'DataSet_Konfigurator
        '
        Me.DataSet_Konfigurator.DataSetName = "DataSet_Konfigurator"
        Me.DataSet_Konfigurator.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T_ParValsTableAdapter
        '
        Me.T_ParValsTableAdapter.ClearBeforeFill = True
        '
        'T_TimeControlTableAdapter
        '
        Me.T_TimeControlTableAdapter.ClearBeforeFill = True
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
        'Zeitsteuerung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMinSize = New System.Drawing.Size(936, 654)
        Me.Controls.Add(Me.TabControl)
        Me.Name = "Zeitsteuerung"
        Me.Size = New System.Drawing.Size(936, 654)
        Me.TabControl.ResumeLayout(False)
        Me.Tab_Zeitsteuerung.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox_Spuelung.ResumeLayout(False)
        Me.GroupBox_Spuelung.PerformLayout()
        CType(Me.DataGrid_Spuelung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_FreiNacht.ResumeLayout(False)
        Me.GroupBox_FreiNacht.PerformLayout()
        CType(Me.DataGrid_FreiNacht, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTimeControlBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_BrauG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TParValsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Konfigurator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TParBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents Tab_Zeitsteuerung As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox_Spuelung As System.Windows.Forms.GroupBox
    Friend WithEvents TTimeControlBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_BrauG3 As BrineTix.DataSet_BrauG3
    Friend WithEvents T_TimeControlTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_TimeControlTableAdapter
    Friend WithEvents GroupBox_FreiNacht As System.Windows.Forms.GroupBox
    Friend WithEvents DataGrid_FreiNacht As System.Windows.Forms.DataGridView
    Friend WithEvents Label_ZeitsteuerungVon As System.Windows.Forms.Label
    Friend WithEvents FlushTime1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ComboBox_Zeitsteuerung As System.Windows.Forms.ComboBox
    Friend WithEvents TParValsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Konfigurator As BrineTix.DataSet_Konfigurator
    Friend WithEvents T_ParValsTableAdapter As BrineTix.DataSet_KonfiguratorTableAdapters.T_ParValsTableAdapter
    Friend WithEvents TParBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_ParTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_ParTableAdapter
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TextBox_Stunde As System.Windows.Forms.TextBox
    Friend WithEvents Label_Spuelzeit As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Minute As System.Windows.Forms.TextBox
    Friend WithEvents DataGrid_Spuelung As System.Windows.Forms.DataGridView
    Friend WithEvents SpuelungTag As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SpuelungOnOff As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Tag_Name1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FreiNacht_on1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FreiNacht_off1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FlushEn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DayNb1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TimeOn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TimeOff1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ComboBox_Testkaffee As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Testkaffee As System.Windows.Forms.Label

End Class
