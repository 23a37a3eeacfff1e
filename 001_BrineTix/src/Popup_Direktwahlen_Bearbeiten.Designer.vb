<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Popup_Direktwahlen_Bearbeiten
    Inherits System.Windows.Forms.Form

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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Popup_Direktwahlen_Bearbeiten))
        Me.DataGrid_Dir_Presets = New System.Windows.Forms.DataGridView()
        Me.PR_PresetNb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PR_Text_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PR_Text_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PR_Text_3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PR_Text_4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PR_Text_5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PR_Text_6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PR_Bild = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Button_Loeschen = New System.Windows.Forms.Button()
        Me.Button_Hinzufuegen = New System.Windows.Forms.Button()
        Me.T_Touch_PresetsTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_Touch_PresetsTableAdapter()
        Me.TTouchPresetsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button_Beenden = New System.Windows.Forms.Button()
        CType(Me.DataGrid_Dir_Presets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTouchPresetsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGrid_Dir_Presets
        '
        Me.DataGrid_Dir_Presets.AllowUserToAddRows = False
        Me.DataGrid_Dir_Presets.AllowUserToDeleteRows = False
        Me.DataGrid_Dir_Presets.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_Dir_Presets.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGrid_Dir_Presets.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid_Dir_Presets.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_Dir_Presets.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_Dir_Presets.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_Dir_Presets.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.DataGrid_Dir_Presets.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Dir_Presets.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGrid_Dir_Presets.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_Dir_Presets.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PR_PresetNb, Me.PR_Text_1, Me.PR_Text_2, Me.PR_Text_3, Me.PR_Text_4, Me.PR_Text_5, Me.PR_Text_6, Me.PR_Bild})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_Dir_Presets.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGrid_Dir_Presets.Location = New System.Drawing.Point(9, 12)
        Me.DataGrid_Dir_Presets.MultiSelect = False
        Me.DataGrid_Dir_Presets.Name = "DataGrid_Dir_Presets"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Dir_Presets.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGrid_Dir_Presets.RowHeadersVisible = False
        Me.DataGrid_Dir_Presets.RowHeadersWidth = 20
        Me.DataGrid_Dir_Presets.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_Dir_Presets.RowTemplate.Height = 18
        Me.DataGrid_Dir_Presets.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_Dir_Presets.Size = New System.Drawing.Size(880, 175)
        Me.DataGrid_Dir_Presets.TabIndex = 87
        '
        'PR_PresetNb
        '
        Me.PR_PresetNb.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PR_PresetNb.DataPropertyName = "PR_PresetNb"
        Me.PR_PresetNb.HeaderText = "Nr."
        Me.PR_PresetNb.Name = "PR_PresetNb"
        Me.PR_PresetNb.ReadOnly = True
        Me.PR_PresetNb.Width = 30
        '
        'PR_Text_1
        '
        Me.PR_Text_1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PR_Text_1.DataPropertyName = "PR_Text_1"
        Me.PR_Text_1.FillWeight = 89.53046!
        Me.PR_Text_1.HeaderText = "Deutsch"
        Me.PR_Text_1.MaxInputLength = 20
        Me.PR_Text_1.Name = "PR_Text_1"
        Me.PR_Text_1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PR_Text_2
        '
        Me.PR_Text_2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PR_Text_2.DataPropertyName = "PR_Text_2"
        Me.PR_Text_2.FillWeight = 89.53046!
        Me.PR_Text_2.HeaderText = "Französisch"
        Me.PR_Text_2.MaxInputLength = 20
        Me.PR_Text_2.Name = "PR_Text_2"
        Me.PR_Text_2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PR_Text_3
        '
        Me.PR_Text_3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PR_Text_3.DataPropertyName = "PR_Text_3"
        Me.PR_Text_3.FillWeight = 89.53046!
        Me.PR_Text_3.HeaderText = "Englisch"
        Me.PR_Text_3.MaxInputLength = 20
        Me.PR_Text_3.Name = "PR_Text_3"
        Me.PR_Text_3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PR_Text_4
        '
        Me.PR_Text_4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PR_Text_4.DataPropertyName = "PR_Text_4"
        Me.PR_Text_4.FillWeight = 89.53046!
        Me.PR_Text_4.HeaderText = "Holländisch"
        Me.PR_Text_4.MaxInputLength = 20
        Me.PR_Text_4.Name = "PR_Text_4"
        Me.PR_Text_4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PR_Text_5
        '
        Me.PR_Text_5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PR_Text_5.DataPropertyName = "PR_Text_5"
        Me.PR_Text_5.FillWeight = 89.53046!
        Me.PR_Text_5.HeaderText = "Tschechisch"
        Me.PR_Text_5.MaxInputLength = 20
        Me.PR_Text_5.Name = "PR_Text_5"
        Me.PR_Text_5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PR_Text_6
        '
        Me.PR_Text_6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PR_Text_6.DataPropertyName = "PR_Text_6"
        Me.PR_Text_6.HeaderText = "Schwedisch"
        Me.PR_Text_6.MaxInputLength = 20
        Me.PR_Text_6.Name = "PR_Text_6"
        Me.PR_Text_6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PR_Bild
        '
        Me.PR_Bild.DataPropertyName = "PR_Bild"
        Me.PR_Bild.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PR_Bild.HeaderText = "Bild"
        Me.PR_Bild.MaxDropDownItems = 20
        Me.PR_Bild.Name = "PR_Bild"
        Me.PR_Bild.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Button_Loeschen
        '
        Me.Button_Loeschen.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button_Loeschen.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Loeschen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Loeschen.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Loeschen.ForeColor = System.Drawing.Color.White
        Me.Button_Loeschen.Location = New System.Drawing.Point(372, 193)
        Me.Button_Loeschen.Name = "Button_Loeschen"
        Me.Button_Loeschen.Size = New System.Drawing.Size(164, 30)
        Me.Button_Loeschen.TabIndex = 91
        Me.Button_Loeschen.Text = "Löschen"
        Me.Button_Loeschen.UseVisualStyleBackColor = False
        '
        'Button_Hinzufuegen
        '
        Me.Button_Hinzufuegen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_Hinzufuegen.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Hinzufuegen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Hinzufuegen.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Hinzufuegen.ForeColor = System.Drawing.Color.White
        Me.Button_Hinzufuegen.Location = New System.Drawing.Point(9, 193)
        Me.Button_Hinzufuegen.Name = "Button_Hinzufuegen"
        Me.Button_Hinzufuegen.Size = New System.Drawing.Size(164, 30)
        Me.Button_Hinzufuegen.TabIndex = 88
        Me.Button_Hinzufuegen.Text = "Hinzufügen"
        Me.Button_Hinzufuegen.UseVisualStyleBackColor = False
        '
        'T_Touch_PresetsTableAdapter
        '
        Me.T_Touch_PresetsTableAdapter.ClearBeforeFill = True
        '
        'TTouchPresetsBindingSource
        '
        Me.TTouchPresetsBindingSource.DataMember = "T_Touch_Presets"
        '
        'Button_Beenden
        '
        Me.Button_Beenden.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Beenden.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Beenden.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Beenden.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Beenden.ForeColor = System.Drawing.Color.White
        Me.Button_Beenden.Location = New System.Drawing.Point(725, 193)
        Me.Button_Beenden.Name = "Button_Beenden"
        Me.Button_Beenden.Size = New System.Drawing.Size(164, 30)
        Me.Button_Beenden.TabIndex = 92
        Me.Button_Beenden.Text = "Beenden"
        Me.Button_Beenden.UseVisualStyleBackColor = False
        '
        'Popup_Direktwahlen_Bearbeiten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(899, 231)
        Me.Controls.Add(Me.DataGrid_Dir_Presets)
        Me.Controls.Add(Me.Button_Loeschen)
        Me.Controls.Add(Me.Button_Hinzufuegen)
        Me.Controls.Add(Me.Button_Beenden)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Popup_Direktwahlen_Bearbeiten"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Popup_Direktwahlen_Bearbeiten"
        CType(Me.DataGrid_Dir_Presets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTouchPresetsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGrid_Dir_Presets As System.Windows.Forms.DataGridView
    Friend WithEvents Button_Loeschen As System.Windows.Forms.Button
    Friend WithEvents Button_Hinzufuegen As System.Windows.Forms.Button
    Friend WithEvents T_Touch_PresetsTableAdapter As BrineTix.DataSet_KonfiguratorTableAdapters.T_Touch_PresetsTableAdapter
    Friend WithEvents TTouchPresetsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Button_Beenden As System.Windows.Forms.Button
    Friend WithEvents PR_PresetNb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PR_Text_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PR_Text_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PR_Text_3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PR_Text_4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PR_Text_5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PR_Text_6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PR_Bild As System.Windows.Forms.DataGridViewComboBoxColumn
End Class
