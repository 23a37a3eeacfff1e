<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Popup_Texte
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Popup_Texte))
        Me.GroupBox_Texte = New System.Windows.Forms.GroupBox()
        Me.DataGrid_TexteBearbeiten = New System.Windows.Forms.DataGridView()
        Me.TTastaturBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_BrauG3 = New BrineTix.DataSet_BrauG3()
        Me.T_TastaturenTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_TastaturenTableAdapter()
        Me.TProductBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TTouchLayoutBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_Touch_LayoutTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_Touch_LayoutTableAdapter()
        Me.TTouchDirektwahlBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_Touch_DirektwahlTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_Touch_DirektwahlTableAdapter()
        Me.TXT_Nr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TXT_Key = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TXT_ProdNb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TXT_Text_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TXT_Text_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TXT_Text_3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TXT_Text_4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TXT_Text_5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TXT_Text_6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox_Texte.SuspendLayout()
        CType(Me.DataGrid_TexteBearbeiten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTastaturBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_BrauG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TProductBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTouchLayoutBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTouchDirektwahlBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox_Texte
        '
        Me.GroupBox_Texte.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Texte.Controls.Add(Me.DataGrid_TexteBearbeiten)
        Me.GroupBox_Texte.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.GroupBox_Texte.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox_Texte.Name = "GroupBox_Texte"
        Me.GroupBox_Texte.Size = New System.Drawing.Size(984, 649)
        Me.GroupBox_Texte.TabIndex = 16
        Me.GroupBox_Texte.TabStop = False
        Me.GroupBox_Texte.Text = "Texte bearbeiten"
        '
        'DataGrid_TexteBearbeiten
        '
        Me.DataGrid_TexteBearbeiten.AllowUserToAddRows = False
        Me.DataGrid_TexteBearbeiten.AllowUserToDeleteRows = False
        Me.DataGrid_TexteBearbeiten.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_TexteBearbeiten.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGrid_TexteBearbeiten.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid_TexteBearbeiten.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_TexteBearbeiten.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_TexteBearbeiten.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_TexteBearbeiten.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.DataGrid_TexteBearbeiten.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_TexteBearbeiten.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGrid_TexteBearbeiten.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_TexteBearbeiten.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TXT_Nr, Me.TXT_Key, Me.TXT_ProdNb, Me.TXT_Text_1, Me.TXT_Text_2, Me.TXT_Text_3, Me.TXT_Text_4, Me.TXT_Text_5, Me.TXT_Text_6})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_TexteBearbeiten.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGrid_TexteBearbeiten.Location = New System.Drawing.Point(20, 31)
        Me.DataGrid_TexteBearbeiten.MultiSelect = False
        Me.DataGrid_TexteBearbeiten.Name = "DataGrid_TexteBearbeiten"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_TexteBearbeiten.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGrid_TexteBearbeiten.RowHeadersVisible = False
        Me.DataGrid_TexteBearbeiten.RowHeadersWidth = 20
        Me.DataGrid_TexteBearbeiten.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_TexteBearbeiten.RowTemplate.Height = 18
        Me.DataGrid_TexteBearbeiten.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_TexteBearbeiten.Size = New System.Drawing.Size(942, 601)
        Me.DataGrid_TexteBearbeiten.TabIndex = 6
        '
        'TTastaturBindingSource
        '
        Me.TTastaturBindingSource.DataMember = "T_Tastaturen"
        Me.TTastaturBindingSource.DataSource = Me.DataSet_BrauG3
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
        'TXT_Nr
        '
        Me.TXT_Nr.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.TXT_Nr.DataPropertyName = "TXT_Nr"
        Me.TXT_Nr.FillWeight = 35.0!
        Me.TXT_Nr.HeaderText = "Nr."
        Me.TXT_Nr.Name = "TXT_Nr"
        Me.TXT_Nr.ReadOnly = True
        Me.TXT_Nr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TXT_Nr.Width = 45
        '
        'TXT_Key
        '
        Me.TXT_Key.DataPropertyName = "TXT_Key"
        Me.TXT_Key.HeaderText = "Key"
        Me.TXT_Key.Name = "TXT_Key"
        Me.TXT_Key.Visible = False
        '
        'TXT_ProdNb
        '
        Me.TXT_ProdNb.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.TXT_ProdNb.DataPropertyName = "TXT_ProdNb"
        Me.TXT_ProdNb.FillWeight = 35.0!
        Me.TXT_ProdNb.HeaderText = "ProdNb"
        Me.TXT_ProdNb.Name = "TXT_ProdNb"
        Me.TXT_ProdNb.ReadOnly = True
        Me.TXT_ProdNb.Visible = False
        Me.TXT_ProdNb.Width = 25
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
        Me.TXT_Text_6.DataPropertyName = "TXT_Text_6"
        Me.TXT_Text_6.HeaderText = "Schwedisch"
        Me.TXT_Text_6.Name = "TXT_Text_6"
        '
        'Popup_Texte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 673)
        Me.Controls.Add(Me.GroupBox_Texte)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Popup_Texte"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Texte bearbeiten"
        Me.GroupBox_Texte.ResumeLayout(False)
        CType(Me.DataGrid_TexteBearbeiten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTastaturBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_BrauG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TProductBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTouchLayoutBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTouchDirektwahlBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox_Texte As System.Windows.Forms.GroupBox
    Friend WithEvents DataGrid_TexteBearbeiten As System.Windows.Forms.DataGridView
    Friend WithEvents TTastaturBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_BrauG3 As BrineTix.DataSet_BrauG3
    Friend WithEvents T_TastaturenTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_TastaturenTableAdapter
    Friend WithEvents TProductBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TTouchLayoutBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_Touch_LayoutTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_Touch_LayoutTableAdapter
    Friend WithEvents TTouchDirektwahlBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_Touch_DirektwahlTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_Touch_DirektwahlTableAdapter
    Friend WithEvents TXT_Nr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TXT_Key As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TXT_ProdNb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TXT_Text_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TXT_Text_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TXT_Text_3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TXT_Text_4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TXT_Text_5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TXT_Text_6 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
