<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Zutaten_Archiv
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Tab_ZutatenArchiv = New System.Windows.Forms.TabPage()
        Me.GroupBox_ZutatenBearbeiten = New System.Windows.Forms.GroupBox()
        Me.Button_Runter = New System.Windows.Forms.Button()
        Me.Button_Rauf = New System.Windows.Forms.Button()
        Me.Button_Hinzufuegen = New System.Windows.Forms.Button()
        Me.DataGrid_Archiv = New System.Windows.Forms.DataGridView()
        Me.TProdBehaelterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Konfigurator = New BrineTix.DataSet_Konfigurator()
        Me.T_ProdBehaelterTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_ProdBehaelterTableAdapter()
        Me.OrderNb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Text_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Text_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Text_3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Text_4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Text_5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Text_6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Massenstrom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IntNb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl1.SuspendLayout()
        Me.Tab_ZutatenArchiv.SuspendLayout()
        Me.GroupBox_ZutatenBearbeiten.SuspendLayout()
        CType(Me.DataGrid_Archiv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TProdBehaelterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Konfigurator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.Tab_ZutatenArchiv)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1248, 805)
        Me.TabControl1.TabIndex = 21
        Me.TabControl1.TabStop = False
        '
        'Tab_ZutatenArchiv
        '
        Me.Tab_ZutatenArchiv.AutoScroll = True
        Me.Tab_ZutatenArchiv.Controls.Add(Me.GroupBox_ZutatenBearbeiten)
        Me.Tab_ZutatenArchiv.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_ZutatenArchiv.Location = New System.Drawing.Point(4, 26)
        Me.Tab_ZutatenArchiv.Margin = New System.Windows.Forms.Padding(0)
        Me.Tab_ZutatenArchiv.Name = "Tab_ZutatenArchiv"
        Me.Tab_ZutatenArchiv.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tab_ZutatenArchiv.Size = New System.Drawing.Size(1240, 775)
        Me.Tab_ZutatenArchiv.TabIndex = 0
        Me.Tab_ZutatenArchiv.Text = "Zutaten-Archiv"
        Me.Tab_ZutatenArchiv.UseVisualStyleBackColor = True
        '
        'GroupBox_ZutatenBearbeiten
        '
        Me.GroupBox_ZutatenBearbeiten.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_ZutatenBearbeiten.Controls.Add(Me.Button_Runter)
        Me.GroupBox_ZutatenBearbeiten.Controls.Add(Me.Button_Rauf)
        Me.GroupBox_ZutatenBearbeiten.Controls.Add(Me.Button_Hinzufuegen)
        Me.GroupBox_ZutatenBearbeiten.Controls.Add(Me.DataGrid_Archiv)
        Me.GroupBox_ZutatenBearbeiten.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.GroupBox_ZutatenBearbeiten.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox_ZutatenBearbeiten.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_ZutatenBearbeiten.Name = "GroupBox_ZutatenBearbeiten"
        Me.GroupBox_ZutatenBearbeiten.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_ZutatenBearbeiten.Size = New System.Drawing.Size(1221, 756)
        Me.GroupBox_ZutatenBearbeiten.TabIndex = 0
        Me.GroupBox_ZutatenBearbeiten.TabStop = False
        Me.GroupBox_ZutatenBearbeiten.Text = "Zutaten bearbeiten"
        '
        'Button_Runter
        '
        Me.Button_Runter.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Button_Runter.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Runter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_Runter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Runter.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Runter.ForeColor = System.Drawing.Color.White
        Me.Button_Runter.Location = New System.Drawing.Point(1176, 353)
        Me.Button_Runter.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_Runter.Name = "Button_Runter"
        Me.Button_Runter.Size = New System.Drawing.Size(37, 34)
        Me.Button_Runter.TabIndex = 45
        Me.Button_Runter.Text = "d"
        Me.Button_Runter.UseVisualStyleBackColor = False
        '
        'Button_Rauf
        '
        Me.Button_Rauf.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Button_Rauf.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Rauf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_Rauf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Rauf.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Rauf.ForeColor = System.Drawing.Color.White
        Me.Button_Rauf.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_Rauf.Location = New System.Drawing.Point(1176, 311)
        Me.Button_Rauf.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_Rauf.Name = "Button_Rauf"
        Me.Button_Rauf.Size = New System.Drawing.Size(37, 34)
        Me.Button_Rauf.TabIndex = 44
        Me.Button_Rauf.Text = "u"
        Me.Button_Rauf.UseVisualStyleBackColor = False
        '
        'Button_Hinzufuegen
        '
        Me.Button_Hinzufuegen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Hinzufuegen.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Hinzufuegen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Hinzufuegen.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Hinzufuegen.ForeColor = System.Drawing.Color.White
        Me.Button_Hinzufuegen.Location = New System.Drawing.Point(980, 702)
        Me.Button_Hinzufuegen.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_Hinzufuegen.Name = "Button_Hinzufuegen"
        Me.Button_Hinzufuegen.Size = New System.Drawing.Size(188, 32)
        Me.Button_Hinzufuegen.TabIndex = 10
        Me.Button_Hinzufuegen.Text = "Hinzufügen"
        Me.Button_Hinzufuegen.UseVisualStyleBackColor = False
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
        Me.DataGrid_Archiv.AutoGenerateColumns = False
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
        Me.DataGrid_Archiv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OrderNb, Me.Text_1, Me.Text_2, Me.Text_3, Me.Text_4, Me.Text_5, Me.Text_6, Me.Massenstrom, Me.IntNb})
        Me.DataGrid_Archiv.DataSource = Me.TProdBehaelterBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_Archiv.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGrid_Archiv.Location = New System.Drawing.Point(24, 39)
        Me.DataGrid_Archiv.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.DataGrid_Archiv.Size = New System.Drawing.Size(1144, 655)
        Me.DataGrid_Archiv.TabIndex = 5
        '
        'TProdBehaelterBindingSource
        '
        Me.TProdBehaelterBindingSource.DataMember = "T_ProdBehaelter"
        Me.TProdBehaelterBindingSource.DataSource = Me.DataSet_Konfigurator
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
        'OrderNb
        '
        Me.OrderNb.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.OrderNb.DataPropertyName = "OrderNb"
        Me.OrderNb.FillWeight = 30.0!
        Me.OrderNb.HeaderText = "Nr."
        Me.OrderNb.Name = "OrderNb"
        Me.OrderNb.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Text_1
        '
        Me.Text_1.DataPropertyName = "Text_1"
        Me.Text_1.HeaderText = "Deutsch"
        Me.Text_1.Name = "Text_1"
        Me.Text_1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Text_2
        '
        Me.Text_2.DataPropertyName = "Text_2"
        Me.Text_2.HeaderText = "Französisch"
        Me.Text_2.Name = "Text_2"
        Me.Text_2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Text_3
        '
        Me.Text_3.DataPropertyName = "Text_3"
        Me.Text_3.HeaderText = "Englisch"
        Me.Text_3.Name = "Text_3"
        Me.Text_3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Text_4
        '
        Me.Text_4.DataPropertyName = "Text_4"
        Me.Text_4.HeaderText = "Holländisch"
        Me.Text_4.Name = "Text_4"
        Me.Text_4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Text_5
        '
        Me.Text_5.DataPropertyName = "Text_5"
        Me.Text_5.HeaderText = "Tschechisch"
        Me.Text_5.Name = "Text_5"
        Me.Text_5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Text_6
        '
        Me.Text_6.DataPropertyName = "Text_6"
        Me.Text_6.HeaderText = "Schwedisch"
        Me.Text_6.Name = "Text_6"
        Me.Text_6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Massenstrom
        '
        Me.Massenstrom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Massenstrom.DataPropertyName = "Massenstrom"
        Me.Massenstrom.FillWeight = 40.0!
        Me.Massenstrom.HeaderText = "mg/s"
        Me.Massenstrom.Name = "Massenstrom"
        '
        'IntNb
        '
        Me.IntNb.DataPropertyName = "IntNb"
        Me.IntNb.HeaderText = "IntNb"
        Me.IntNb.Name = "IntNb"
        Me.IntNb.Visible = False
        '
        'Zutaten_Archiv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMinSize = New System.Drawing.Size(936, 0)
        Me.Controls.Add(Me.TabControl1)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "Zutaten_Archiv"
        Me.Size = New System.Drawing.Size(1248, 805)
        Me.TabControl1.ResumeLayout(False)
        Me.Tab_ZutatenArchiv.ResumeLayout(False)
        Me.GroupBox_ZutatenBearbeiten.ResumeLayout(False)
        CType(Me.DataGrid_Archiv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TProdBehaelterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Konfigurator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_ZutatenArchiv As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox_ZutatenBearbeiten As System.Windows.Forms.GroupBox
    Friend WithEvents Button_Hinzufuegen As System.Windows.Forms.Button
    Friend WithEvents DataGrid_Archiv As System.Windows.Forms.DataGridView
    Friend WithEvents Button_Runter As System.Windows.Forms.Button
    Friend WithEvents Button_Rauf As System.Windows.Forms.Button
    Friend WithEvents TProdBehaelterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Konfigurator As BrineTix.DataSet_Konfigurator
    Friend WithEvents T_ProdBehaelterTableAdapter As BrineTix.DataSet_KonfiguratorTableAdapters.T_ProdBehaelterTableAdapter
    Friend WithEvents OrderNb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Text_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Text_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Text_3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Text_4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Text_5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Text_6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Massenstrom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IntNb As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
