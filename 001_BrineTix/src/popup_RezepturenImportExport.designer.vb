<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Popup_RezepturenImportExport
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Popup_RezepturenImportExport))
        Me.GroupBox_RezepturenImportExport = New System.Windows.Forms.GroupBox()
        Me.DataGridProduktlistePopup = New System.Windows.Forms.DataGridView()
        Me.Button_Speichern = New System.Windows.Forms.Button()
        Me.Button_Abbrechen = New System.Windows.Forms.Button()
        Me.DataSet_Konfigurator = New BrineTix.DataSet_Konfigurator()
        Me.PROPU_Key = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROPU_ProdNb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROPU_Produkt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROPU_Klasse = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROPU_Typ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROPU_Option = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox_RezepturenImportExport.SuspendLayout()
        CType(Me.DataGridProduktlistePopup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Konfigurator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox_RezepturenImportExport
        '
        Me.GroupBox_RezepturenImportExport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox_RezepturenImportExport.Controls.Add(Me.DataGridProduktlistePopup)
        Me.GroupBox_RezepturenImportExport.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.GroupBox_RezepturenImportExport.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox_RezepturenImportExport.Name = "GroupBox_RezepturenImportExport"
        Me.GroupBox_RezepturenImportExport.Size = New System.Drawing.Size(912, 618)
        Me.GroupBox_RezepturenImportExport.TabIndex = 15
        Me.GroupBox_RezepturenImportExport.TabStop = False
        Me.GroupBox_RezepturenImportExport.Text = "Rezepturen Import/Export"
        '
        'DataGridProduktlistePopup
        '
        Me.DataGridProduktlistePopup.AllowUserToAddRows = False
        Me.DataGridProduktlistePopup.AllowUserToDeleteRows = False
        Me.DataGridProduktlistePopup.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGridProduktlistePopup.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridProduktlistePopup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridProduktlistePopup.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridProduktlistePopup.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGridProduktlistePopup.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGridProduktlistePopup.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.DataGridProduktlistePopup.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridProduktlistePopup.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridProduktlistePopup.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridProduktlistePopup.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PROPU_Key, Me.PROPU_ProdNb, Me.PROPU_Produkt, Me.PROPU_Klasse, Me.PROPU_Typ, Me.PROPU_Option})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridProduktlistePopup.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridProduktlistePopup.Location = New System.Drawing.Point(6, 20)
        Me.DataGridProduktlistePopup.Name = "DataGridProduktlistePopup"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridProduktlistePopup.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridProduktlistePopup.RowHeadersVisible = False
        Me.DataGridProduktlistePopup.RowHeadersWidth = 20
        Me.DataGridProduktlistePopup.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGridProduktlistePopup.RowTemplate.Height = 18
        Me.DataGridProduktlistePopup.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridProduktlistePopup.Size = New System.Drawing.Size(900, 592)
        Me.DataGridProduktlistePopup.TabIndex = 6
        '
        'Button_Speichern
        '
        Me.Button_Speichern.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button_Speichern.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Speichern.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Speichern.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Speichern.ForeColor = System.Drawing.Color.White
        Me.Button_Speichern.Location = New System.Drawing.Point(292, 636)
        Me.Button_Speichern.Name = "Button_Speichern"
        Me.Button_Speichern.Size = New System.Drawing.Size(141, 26)
        Me.Button_Speichern.TabIndex = 39
        Me.Button_Speichern.Text = "Speichern"
        Me.Button_Speichern.UseVisualStyleBackColor = False
        '
        'Button_Abbrechen
        '
        Me.Button_Abbrechen.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button_Abbrechen.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Abbrechen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Abbrechen.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Abbrechen.ForeColor = System.Drawing.Color.White
        Me.Button_Abbrechen.Location = New System.Drawing.Point(439, 636)
        Me.Button_Abbrechen.Name = "Button_Abbrechen"
        Me.Button_Abbrechen.Size = New System.Drawing.Size(141, 26)
        Me.Button_Abbrechen.TabIndex = 40
        Me.Button_Abbrechen.Text = "Abbrechen"
        Me.Button_Abbrechen.UseVisualStyleBackColor = False
        '
        'DataSet_Konfigurator
        '
        Me.DataSet_Konfigurator.DataSetName = "DataSet_Konfigurator"
        Me.DataSet_Konfigurator.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PROPU_Key
        '
        Me.PROPU_Key.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PROPU_Key.DataPropertyName = "PRO_Key"
        Me.PROPU_Key.FillWeight = 35.0!
        Me.PROPU_Key.HeaderText = "Nr."
        Me.PROPU_Key.Name = "PROPU_Key"
        Me.PROPU_Key.ReadOnly = True
        Me.PROPU_Key.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PROPU_Key.Width = 28
        '
        'PROPU_ProdNb
        '
        Me.PROPU_ProdNb.DataPropertyName = "PRO_ProdNb"
        Me.PROPU_ProdNb.HeaderText = "ProdNb"
        Me.PROPU_ProdNb.Name = "PROPU_ProdNb"
        Me.PROPU_ProdNb.Visible = False
        '
        'PROPU_Produkt
        '
        Me.PROPU_Produkt.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PROPU_Produkt.DataPropertyName = "PRO_Produkt"
        Me.PROPU_Produkt.FillWeight = 80.0!
        Me.PROPU_Produkt.HeaderText = "Rezeptur"
        Me.PROPU_Produkt.MaxInputLength = 20
        Me.PROPU_Produkt.Name = "PROPU_Produkt"
        Me.PROPU_Produkt.ReadOnly = True
        Me.PROPU_Produkt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PROPU_Klasse
        '
        Me.PROPU_Klasse.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PROPU_Klasse.DataPropertyName = "PRO_Klasse"
        Me.PROPU_Klasse.FillWeight = 80.0!
        Me.PROPU_Klasse.HeaderText = "Klasse"
        Me.PROPU_Klasse.Name = "PROPU_Klasse"
        Me.PROPU_Klasse.ReadOnly = True
        Me.PROPU_Klasse.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PROPU_Typ
        '
        Me.PROPU_Typ.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PROPU_Typ.DataPropertyName = "PRO_Typ"
        Me.PROPU_Typ.FillWeight = 80.0!
        Me.PROPU_Typ.HeaderText = "Typ"
        Me.PROPU_Typ.Name = "PROPU_Typ"
        Me.PROPU_Typ.ReadOnly = True
        Me.PROPU_Typ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PROPU_Option
        '
        Me.PROPU_Option.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PROPU_Option.DataPropertyName = "PRO_Option"
        Me.PROPU_Option.FillWeight = 80.0!
        Me.PROPU_Option.HeaderText = "Option"
        Me.PROPU_Option.Name = "PROPU_Option"
        Me.PROPU_Option.ReadOnly = True
        Me.PROPU_Option.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Popup_RezepturenImportExport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(936, 673)
        Me.Controls.Add(Me.Button_Abbrechen)
        Me.Controls.Add(Me.Button_Speichern)
        Me.Controls.Add(Me.GroupBox_RezepturenImportExport)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Popup_RezepturenImportExport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Popup_RezepturenImportExport"
        Me.GroupBox_RezepturenImportExport.ResumeLayout(False)
        CType(Me.DataGridProduktlistePopup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Konfigurator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox_RezepturenImportExport As System.Windows.Forms.GroupBox
    Friend WithEvents Button_Speichern As System.Windows.Forms.Button
    Friend WithEvents Button_Abbrechen As System.Windows.Forms.Button
    Friend WithEvents DataSet_Konfigurator As BrineTix.DataSet_Konfigurator
    Friend WithEvents DataGridProduktlistePopup As System.Windows.Forms.DataGridView
    Friend WithEvents PROPU_Key As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PROPU_ProdNb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PROPU_Produkt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PROPU_Klasse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PROPU_Typ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PROPU_Option As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
