<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Texte_Archiv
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
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.Tab_TexteArchiv = New System.Windows.Forms.TabPage()
        Me.GroupBox_SpezChar = New System.Windows.Forms.GroupBox()
        Me.TextBox_SpecChar = New System.Windows.Forms.TextBox()
        Me.Label_Definieren = New System.Windows.Forms.Label()
        Me.Label_Auswaehlen = New System.Windows.Forms.Label()
        Me.DataGrid_SpecCharMatrix = New System.Windows.Forms.DataGridView()
        Me.SC_Byte4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SC_Byte3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SC_Byte2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SC_Byte1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SC_Byte0 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGrid_SpecChar = New System.Windows.Forms.DataGridView()
        Me.SC_Sprache = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SC_Char1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.SC_Char2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.SC_Char3 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.SC_Char4 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.SC_Char5 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.SC_Char6 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.SC_Char7 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.SC_Char8 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.GroupBox_Texte = New System.Windows.Forms.GroupBox()
        Me.Label_VersionWert = New System.Windows.Forms.Label()
        Me.Label_Version = New System.Windows.Forms.Label()
        Me.DataGrid_Texte = New System.Windows.Forms.DataGridView()
        Me.DataSet_Konfigurator = New BrineTix.DataSet_Konfigurator()
        Me.TParValsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_ParValsTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_ParValsTableAdapter()
        Me.DataSet_BrauG3 = New BrineTix.DataSet_BrauG3()
        Me.TParBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_ParTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_ParTableAdapter()
        Me.TTextBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Texte = New BrineTix.DataSet_Texte()
        Me.T_TextTableAdapter = New BrineTix.DataSet_TexteTableAdapters.T_TextTableAdapter()
        Me.TSpecCharBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_SpecCharsTableAdapter = New BrineTix.DataSet_TexteTableAdapters.T_SpecCharsTableAdapter()
        Me.TInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_InfoTableAdapter = New BrineTix.DataSet_TexteTableAdapters.T_InfoTableAdapter()
        Me.TX_TextNb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TX_Length = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TX_Text_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TX_Text_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TX_Text_3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TX_Text_4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TX_Text_5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TX_Text_6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl.SuspendLayout()
        Me.Tab_TexteArchiv.SuspendLayout()
        Me.GroupBox_SpezChar.SuspendLayout()
        CType(Me.DataGrid_SpecCharMatrix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid_SpecChar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Texte.SuspendLayout()
        CType(Me.DataGrid_Texte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Konfigurator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TParValsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_BrauG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TParBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTextBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Texte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TSpecCharBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl.Controls.Add(Me.Tab_TexteArchiv)
        Me.TabControl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl.HotTrack = True
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(1248, 805)
        Me.TabControl.TabIndex = 21
        Me.TabControl.TabStop = False
        '
        'Tab_TexteArchiv
        '
        Me.Tab_TexteArchiv.AutoScroll = True
        Me.Tab_TexteArchiv.Controls.Add(Me.GroupBox_SpezChar)
        Me.Tab_TexteArchiv.Controls.Add(Me.GroupBox_Texte)
        Me.Tab_TexteArchiv.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_TexteArchiv.Location = New System.Drawing.Point(4, 26)
        Me.Tab_TexteArchiv.Margin = New System.Windows.Forms.Padding(0)
        Me.Tab_TexteArchiv.Name = "Tab_TexteArchiv"
        Me.Tab_TexteArchiv.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tab_TexteArchiv.Size = New System.Drawing.Size(1240, 775)
        Me.Tab_TexteArchiv.TabIndex = 0
        Me.Tab_TexteArchiv.Text = "Texte-Archiv"
        Me.Tab_TexteArchiv.UseVisualStyleBackColor = True
        '
        'GroupBox_SpezChar
        '
        Me.GroupBox_SpezChar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_SpezChar.Controls.Add(Me.TextBox_SpecChar)
        Me.GroupBox_SpezChar.Controls.Add(Me.Label_Definieren)
        Me.GroupBox_SpezChar.Controls.Add(Me.Label_Auswaehlen)
        Me.GroupBox_SpezChar.Controls.Add(Me.DataGrid_SpecCharMatrix)
        Me.GroupBox_SpezChar.Controls.Add(Me.DataGrid_SpecChar)
        Me.GroupBox_SpezChar.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.GroupBox_SpezChar.Location = New System.Drawing.Point(4, 528)
        Me.GroupBox_SpezChar.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_SpezChar.Name = "GroupBox_SpezChar"
        Me.GroupBox_SpezChar.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_SpezChar.Size = New System.Drawing.Size(1229, 235)
        Me.GroupBox_SpezChar.TabIndex = 3
        Me.GroupBox_SpezChar.TabStop = False
        Me.GroupBox_SpezChar.Text = "Spezialcharakter"
        '
        'TextBox_SpecChar
        '
        Me.TextBox_SpecChar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_SpecChar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_SpecChar.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_SpecChar.Location = New System.Drawing.Point(980, 55)
        Me.TextBox_SpecChar.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_SpecChar.MaxLength = 1
        Me.TextBox_SpecChar.Name = "TextBox_SpecChar"
        Me.TextBox_SpecChar.Size = New System.Drawing.Size(33, 35)
        Me.TextBox_SpecChar.TabIndex = 23
        '
        'Label_Definieren
        '
        Me.Label_Definieren.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Definieren.AutoSize = True
        Me.Label_Definieren.Location = New System.Drawing.Point(976, 33)
        Me.Label_Definieren.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Definieren.Name = "Label_Definieren"
        Me.Label_Definieren.Size = New System.Drawing.Size(78, 17)
        Me.Label_Definieren.TabIndex = 22
        Me.Label_Definieren.Text = "Definieren:"
        '
        'Label_Auswaehlen
        '
        Me.Label_Auswaehlen.AutoSize = True
        Me.Label_Auswaehlen.Location = New System.Drawing.Point(24, 33)
        Me.Label_Auswaehlen.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Auswaehlen.Name = "Label_Auswaehlen"
        Me.Label_Auswaehlen.Size = New System.Drawing.Size(83, 17)
        Me.Label_Auswaehlen.TabIndex = 21
        Me.Label_Auswaehlen.Text = "Auswählen:"
        '
        'DataGrid_SpecCharMatrix
        '
        Me.DataGrid_SpecCharMatrix.AllowUserToAddRows = False
        Me.DataGrid_SpecCharMatrix.AllowUserToDeleteRows = False
        Me.DataGrid_SpecCharMatrix.AllowUserToResizeColumns = False
        Me.DataGrid_SpecCharMatrix.AllowUserToResizeRows = False
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(199, Byte), Integer))
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(199, Byte), Integer))
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid_SpecCharMatrix.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle22
        Me.DataGrid_SpecCharMatrix.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid_SpecCharMatrix.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_SpecCharMatrix.BackgroundColor = System.Drawing.Color.White
        Me.DataGrid_SpecCharMatrix.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGrid_SpecCharMatrix.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_SpecCharMatrix.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGrid_SpecCharMatrix.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_SpecCharMatrix.ColumnHeadersVisible = False
        Me.DataGrid_SpecCharMatrix.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SC_Byte4, Me.SC_Byte3, Me.SC_Byte2, Me.SC_Byte1, Me.SC_Byte0})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(199, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(199, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_SpecCharMatrix.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGrid_SpecCharMatrix.Location = New System.Drawing.Point(1021, 55)
        Me.DataGrid_SpecCharMatrix.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataGrid_SpecCharMatrix.MultiSelect = False
        Me.DataGrid_SpecCharMatrix.Name = "DataGrid_SpecCharMatrix"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_SpecCharMatrix.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGrid_SpecCharMatrix.RowHeadersVisible = False
        Me.DataGrid_SpecCharMatrix.RowHeadersWidth = 10
        Me.DataGrid_SpecCharMatrix.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_SpecCharMatrix.RowTemplate.Height = 17
        Me.DataGrid_SpecCharMatrix.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGrid_SpecCharMatrix.Size = New System.Drawing.Size(120, 170)
        Me.DataGrid_SpecCharMatrix.TabIndex = 7
        '
        'SC_Byte4
        '
        Me.SC_Byte4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SC_Byte4.DataPropertyName = "SC_Byte4"
        Me.SC_Byte4.FalseValue = "False"
        Me.SC_Byte4.HeaderText = "4"
        Me.SC_Byte4.IndeterminateValue = "0"
        Me.SC_Byte4.Name = "SC_Byte4"
        Me.SC_Byte4.TrueValue = "True"
        '
        'SC_Byte3
        '
        Me.SC_Byte3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SC_Byte3.DataPropertyName = "SC_Byte3"
        Me.SC_Byte3.FalseValue = "False"
        Me.SC_Byte3.HeaderText = "3"
        Me.SC_Byte3.IndeterminateValue = "0"
        Me.SC_Byte3.Name = "SC_Byte3"
        Me.SC_Byte3.TrueValue = "True"
        '
        'SC_Byte2
        '
        Me.SC_Byte2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SC_Byte2.DataPropertyName = "SC_Byte2"
        Me.SC_Byte2.FalseValue = "False"
        Me.SC_Byte2.HeaderText = "2"
        Me.SC_Byte2.IndeterminateValue = "0"
        Me.SC_Byte2.Name = "SC_Byte2"
        Me.SC_Byte2.TrueValue = "True"
        '
        'SC_Byte1
        '
        Me.SC_Byte1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SC_Byte1.DataPropertyName = "SC_Byte1"
        Me.SC_Byte1.FalseValue = "False"
        Me.SC_Byte1.HeaderText = "1"
        Me.SC_Byte1.IndeterminateValue = "0"
        Me.SC_Byte1.Name = "SC_Byte1"
        Me.SC_Byte1.TrueValue = "True"
        '
        'SC_Byte0
        '
        Me.SC_Byte0.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SC_Byte0.DataPropertyName = "SC_Byte0"
        Me.SC_Byte0.FalseValue = "False"
        Me.SC_Byte0.HeaderText = "0"
        Me.SC_Byte0.IndeterminateValue = "0"
        Me.SC_Byte0.Name = "SC_Byte0"
        Me.SC_Byte0.TrueValue = "True"
        '
        'DataGrid_SpecChar
        '
        Me.DataGrid_SpecChar.AllowUserToAddRows = False
        Me.DataGrid_SpecChar.AllowUserToDeleteRows = False
        Me.DataGrid_SpecChar.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_SpecChar.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGrid_SpecChar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid_SpecChar.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_SpecChar.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_SpecChar.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_SpecChar.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_SpecChar.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGrid_SpecChar.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_SpecChar.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SC_Sprache, Me.SC_Char1, Me.SC_Char2, Me.SC_Char3, Me.SC_Char4, Me.SC_Char5, Me.SC_Char6, Me.SC_Char7, Me.SC_Char8})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_SpecChar.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGrid_SpecChar.Location = New System.Drawing.Point(28, 55)
        Me.DataGrid_SpecChar.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataGrid_SpecChar.MultiSelect = False
        Me.DataGrid_SpecChar.Name = "DataGrid_SpecChar"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_SpecChar.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGrid_SpecChar.RowHeadersWidth = 20
        Me.DataGrid_SpecChar.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_SpecChar.RowTemplate.Height = 18
        Me.DataGrid_SpecChar.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGrid_SpecChar.Size = New System.Drawing.Size(865, 137)
        Me.DataGrid_SpecChar.TabIndex = 6
        '
        'SC_Sprache
        '
        Me.SC_Sprache.DataPropertyName = "SC_Sprache"
        Me.SC_Sprache.FillWeight = 385.7868!
        Me.SC_Sprache.HeaderText = "Sprache"
        Me.SC_Sprache.Name = "SC_Sprache"
        Me.SC_Sprache.ReadOnly = True
        Me.SC_Sprache.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'SC_Char1
        '
        Me.SC_Char1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SC_Char1.DataPropertyName = "SC_Char1"
        Me.SC_Char1.FillWeight = 70.52664!
        Me.SC_Char1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SC_Char1.HeaderText = "1"
        Me.SC_Char1.Name = "SC_Char1"
        '
        'SC_Char2
        '
        Me.SC_Char2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SC_Char2.DataPropertyName = "SC_Char2"
        Me.SC_Char2.FillWeight = 70.52664!
        Me.SC_Char2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SC_Char2.HeaderText = "2"
        Me.SC_Char2.Name = "SC_Char2"
        '
        'SC_Char3
        '
        Me.SC_Char3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SC_Char3.DataPropertyName = "SC_Char3"
        Me.SC_Char3.FillWeight = 70.52664!
        Me.SC_Char3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SC_Char3.HeaderText = "3"
        Me.SC_Char3.Name = "SC_Char3"
        '
        'SC_Char4
        '
        Me.SC_Char4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SC_Char4.DataPropertyName = "SC_Char4"
        Me.SC_Char4.FillWeight = 70.52664!
        Me.SC_Char4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SC_Char4.HeaderText = "4"
        Me.SC_Char4.Name = "SC_Char4"
        '
        'SC_Char5
        '
        Me.SC_Char5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SC_Char5.DataPropertyName = "SC_Char5"
        Me.SC_Char5.FillWeight = 70.52664!
        Me.SC_Char5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SC_Char5.HeaderText = "5"
        Me.SC_Char5.Name = "SC_Char5"
        '
        'SC_Char6
        '
        Me.SC_Char6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SC_Char6.DataPropertyName = "SC_Char6"
        Me.SC_Char6.FillWeight = 70.52664!
        Me.SC_Char6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SC_Char6.HeaderText = "6"
        Me.SC_Char6.Name = "SC_Char6"
        '
        'SC_Char7
        '
        Me.SC_Char7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SC_Char7.DataPropertyName = "SC_Char7"
        Me.SC_Char7.FillWeight = 70.52664!
        Me.SC_Char7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SC_Char7.HeaderText = "7"
        Me.SC_Char7.Name = "SC_Char7"
        '
        'SC_Char8
        '
        Me.SC_Char8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SC_Char8.DataPropertyName = "SC_Char8"
        Me.SC_Char8.FillWeight = 70.52664!
        Me.SC_Char8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SC_Char8.HeaderText = "8"
        Me.SC_Char8.Name = "SC_Char8"
        '
        'GroupBox_Texte
        '
        Me.GroupBox_Texte.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Texte.Controls.Add(Me.Label_VersionWert)
        Me.GroupBox_Texte.Controls.Add(Me.Label_Version)
        Me.GroupBox_Texte.Controls.Add(Me.DataGrid_Texte)
        Me.GroupBox_Texte.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox_Texte.Location = New System.Drawing.Point(4, 7)
        Me.GroupBox_Texte.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_Texte.Name = "GroupBox_Texte"
        Me.GroupBox_Texte.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_Texte.Size = New System.Drawing.Size(1229, 513)
        Me.GroupBox_Texte.TabIndex = 2
        Me.GroupBox_Texte.TabStop = False
        Me.GroupBox_Texte.Text = "Texte"
        '
        'Label_VersionWert
        '
        Me.Label_VersionWert.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_VersionWert.AutoSize = True
        Me.Label_VersionWert.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_VersionWert.Location = New System.Drawing.Point(1152, 18)
        Me.Label_VersionWert.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_VersionWert.Name = "Label_VersionWert"
        Me.Label_VersionWert.Size = New System.Drawing.Size(52, 18)
        Me.Label_VersionWert.TabIndex = 7
        Me.Label_VersionWert.Text = "TX.XX"
        '
        'Label_Version
        '
        Me.Label_Version.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Version.AutoSize = True
        Me.Label_Version.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Version.Location = New System.Drawing.Point(1069, 18)
        Me.Label_Version.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Version.Name = "Label_Version"
        Me.Label_Version.Size = New System.Drawing.Size(65, 18)
        Me.Label_Version.TabIndex = 6
        Me.Label_Version.Text = "Version:"
        '
        'DataGrid_Texte
        '
        Me.DataGrid_Texte.AllowUserToAddRows = False
        Me.DataGrid_Texte.AllowUserToDeleteRows = False
        Me.DataGrid_Texte.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_Texte.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGrid_Texte.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid_Texte.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_Texte.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_Texte.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_Texte.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.DataGrid_Texte.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Texte.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGrid_Texte.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_Texte.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TX_TextNb, Me.TX_Length, Me.TX_Text_1, Me.TX_Text_2, Me.TX_Text_3, Me.TX_Text_4, Me.TX_Text_5, Me.TX_Text_6})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_Texte.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGrid_Texte.Location = New System.Drawing.Point(28, 41)
        Me.DataGrid_Texte.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataGrid_Texte.MultiSelect = False
        Me.DataGrid_Texte.Name = "DataGrid_Texte"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Texte.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DataGrid_Texte.RowHeadersWidth = 20
        Me.DataGrid_Texte.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_Texte.RowTemplate.Height = 18
        Me.DataGrid_Texte.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_Texte.Size = New System.Drawing.Size(1179, 450)
        Me.DataGrid_Texte.TabIndex = 5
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
        'TParBindingSource
        '
        Me.TParBindingSource.DataMember = "T_Par"
        Me.TParBindingSource.DataSource = Me.DataSet_BrauG3
        '
        'T_ParTableAdapter
        '
        Me.T_ParTableAdapter.ClearBeforeFill = True
        '
        'TTextBindingSource
        '
        Me.TTextBindingSource.DataMember = "T_Text"
        Me.TTextBindingSource.DataSource = Me.DataSet_Texte
        '
        'DataSet_Texte
        '
        Me.DataSet_Texte.DataSetName = "DataSet_Texte"
        Me.DataSet_Texte.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T_TextTableAdapter
        '
        Me.T_TextTableAdapter.ClearBeforeFill = True
        '
        'TSpecCharBindingSource
        '
        Me.TSpecCharBindingSource.DataMember = "T_SpecChars"
        Me.TSpecCharBindingSource.DataSource = Me.DataSet_Texte
        '
        'T_SpecCharsTableAdapter
        '
        Me.T_SpecCharsTableAdapter.ClearBeforeFill = True
        '
        'TInfoBindingSource
        '
        Me.TInfoBindingSource.DataMember = "T_Info"
        Me.TInfoBindingSource.DataSource = Me.DataSet_Texte
        '
        'T_InfoTableAdapter
        '
        Me.T_InfoTableAdapter.ClearBeforeFill = True
        '
        'TX_TextNb
        '
        Me.TX_TextNb.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TX_TextNb.DataPropertyName = "TX_TextNb"
        Me.TX_TextNb.FillWeight = 24.37045!
        Me.TX_TextNb.HeaderText = "Nr"
        Me.TX_TextNb.Name = "TX_TextNb"
        '
        'TX_Length
        '
        Me.TX_Length.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TX_Length.DataPropertyName = "TX_Length"
        Me.TX_Length.FillWeight = 38.99272!
        Me.TX_Length.HeaderText = "Länge"
        Me.TX_Length.Name = "TX_Length"
        '
        'TX_Text_1
        '
        Me.TX_Text_1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TX_Text_1.DataPropertyName = "TX_Text_1"
        Me.TX_Text_1.FillWeight = 97.48181!
        Me.TX_Text_1.HeaderText = "Deutsch"
        Me.TX_Text_1.MaxInputLength = 50
        Me.TX_Text_1.Name = "TX_Text_1"
        '
        'TX_Text_2
        '
        Me.TX_Text_2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TX_Text_2.DataPropertyName = "TX_Text_2"
        Me.TX_Text_2.FillWeight = 97.48181!
        Me.TX_Text_2.HeaderText = "Französisch"
        Me.TX_Text_2.MaxInputLength = 50
        Me.TX_Text_2.Name = "TX_Text_2"
        '
        'TX_Text_3
        '
        Me.TX_Text_3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TX_Text_3.DataPropertyName = "TX_Text_3"
        Me.TX_Text_3.FillWeight = 97.48181!
        Me.TX_Text_3.HeaderText = "Englisch"
        Me.TX_Text_3.MaxInputLength = 50
        Me.TX_Text_3.Name = "TX_Text_3"
        '
        'TX_Text_4
        '
        Me.TX_Text_4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TX_Text_4.DataPropertyName = "TX_Text_4"
        Me.TX_Text_4.FillWeight = 97.48181!
        Me.TX_Text_4.HeaderText = "Holländisch"
        Me.TX_Text_4.MaxInputLength = 50
        Me.TX_Text_4.Name = "TX_Text_4"
        '
        'TX_Text_5
        '
        Me.TX_Text_5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TX_Text_5.DataPropertyName = "TX_Text_5"
        Me.TX_Text_5.FillWeight = 97.48181!
        Me.TX_Text_5.HeaderText = "Tschechisch"
        Me.TX_Text_5.MaxInputLength = 50
        Me.TX_Text_5.Name = "TX_Text_5"
        '
        'TX_Text_6
        '
        Me.TX_Text_6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TX_Text_6.DataPropertyName = "TX_Text_6"
        Me.TX_Text_6.FillWeight = 114.885!
        Me.TX_Text_6.HeaderText = "Schwedisch"
        Me.TX_Text_6.MaxInputLength = 50
        Me.TX_Text_6.Name = "TX_Text_6"
        '
        'Texte_Archiv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMinSize = New System.Drawing.Size(936, 654)
        Me.Controls.Add(Me.TabControl)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "Texte_Archiv"
        Me.Size = New System.Drawing.Size(1248, 805)
        Me.TabControl.ResumeLayout(False)
        Me.Tab_TexteArchiv.ResumeLayout(False)
        Me.GroupBox_SpezChar.ResumeLayout(False)
        Me.GroupBox_SpezChar.PerformLayout()
        CType(Me.DataGrid_SpecCharMatrix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid_SpecChar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Texte.ResumeLayout(False)
        Me.GroupBox_Texte.PerformLayout()
        CType(Me.DataGrid_Texte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Konfigurator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TParValsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_BrauG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TParBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTextBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Texte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TSpecCharBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents Tab_TexteArchiv As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox_SpezChar As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_Texte As System.Windows.Forms.GroupBox
    Friend WithEvents DataGrid_Texte As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_BrauG3 As BrineTix.DataSet_BrauG3
    Friend WithEvents DataSet_Konfigurator As BrineTix.DataSet_Konfigurator
    Friend WithEvents DataGrid_SpecChar As System.Windows.Forms.DataGridView
    Friend WithEvents DataGrid_SpecCharMatrix As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox_SpecChar As System.Windows.Forms.TextBox
    Friend WithEvents Label_Definieren As System.Windows.Forms.Label
    Friend WithEvents Label_Auswaehlen As System.Windows.Forms.Label
    Friend WithEvents SC_Byte4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SC_Byte3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SC_Byte2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SC_Byte1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SC_Byte0 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SC_Sprache As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SC_Char1 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents SC_Char2 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents SC_Char3 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents SC_Char4 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents SC_Char5 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents SC_Char6 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents SC_Char7 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents SC_Char8 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents TParValsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_ParValsTableAdapter As BrineTix.DataSet_KonfiguratorTableAdapters.T_ParValsTableAdapter
    Friend WithEvents TParBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_ParTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_ParTableAdapter
    Friend WithEvents TTextBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Texte As BrineTix.DataSet_Texte
    Friend WithEvents T_TextTableAdapter As BrineTix.DataSet_TexteTableAdapters.T_TextTableAdapter
    Friend WithEvents TSpecCharBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_SpecCharsTableAdapter As BrineTix.DataSet_TexteTableAdapters.T_SpecCharsTableAdapter
    Friend WithEvents Label_VersionWert As System.Windows.Forms.Label
    Friend WithEvents Label_Version As System.Windows.Forms.Label
    Friend WithEvents TInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_InfoTableAdapter As BrineTix.DataSet_TexteTableAdapters.T_InfoTableAdapter
    Friend WithEvents TX_TextNb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TX_Length As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TX_Text_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TX_Text_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TX_Text_3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TX_Text_4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TX_Text_5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TX_Text_6 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
