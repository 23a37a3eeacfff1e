<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Anzeigetexte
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl_Anzeigetexte = New System.Windows.Forms.TabControl()
        Me.TabPage_Anzeigetexte = New System.Windows.Forms.TabPage()
        Me.GroupBox_TexteUpdate = New System.Windows.Forms.GroupBox()
        Me.Button_Update = New System.Windows.Forms.Button()
        Me.RichTextBox_AlleTexte = New System.Windows.Forms.RichTextBox()
        Me.RadioButton_MarkierteTexte = New System.Windows.Forms.RadioButton()
        Me.RichTextBox_MarkierteTexte = New System.Windows.Forms.RichTextBox()
        Me.RadioButton_AlleTexte = New System.Windows.Forms.RadioButton()
        Me.Groupbox_TexteBearbeiten = New System.Windows.Forms.GroupBox()
        Me.Label_VersionWert = New System.Windows.Forms.Label()
        Me.Label_Version = New System.Windows.Forms.Label()
        Me.DataGrid_Texte = New System.Windows.Forms.DataGridView()
        Me.TX_TextNb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TX_Length = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TX_Text_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TX_Text_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TX_Text_3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TX_Text_4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TX_Text_5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TX_Text_6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl_Anzeigetexte.SuspendLayout()
        Me.TabPage_Anzeigetexte.SuspendLayout()
        Me.GroupBox_TexteUpdate.SuspendLayout()
        Me.Groupbox_TexteBearbeiten.SuspendLayout()
        CType(Me.DataGrid_Texte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl_Anzeigetexte
        '
        Me.TabControl_Anzeigetexte.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl_Anzeigetexte.Controls.Add(Me.TabPage_Anzeigetexte)
        Me.TabControl_Anzeigetexte.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl_Anzeigetexte.HotTrack = True
        Me.TabControl_Anzeigetexte.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_Anzeigetexte.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl_Anzeigetexte.Name = "TabControl_Anzeigetexte"
        Me.TabControl_Anzeigetexte.SelectedIndex = 0
        Me.TabControl_Anzeigetexte.Size = New System.Drawing.Size(984, 805)
        Me.TabControl_Anzeigetexte.TabIndex = 22
        Me.TabControl_Anzeigetexte.TabStop = False
        '
        'TabPage_Anzeigetexte
        '
        Me.TabPage_Anzeigetexte.Controls.Add(Me.GroupBox_TexteUpdate)
        Me.TabPage_Anzeigetexte.Controls.Add(Me.Groupbox_TexteBearbeiten)
        Me.TabPage_Anzeigetexte.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_Anzeigetexte.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage_Anzeigetexte.Name = "TabPage_Anzeigetexte"
        Me.TabPage_Anzeigetexte.Size = New System.Drawing.Size(976, 775)
        Me.TabPage_Anzeigetexte.TabIndex = 2
        Me.TabPage_Anzeigetexte.Text = "Systemtexte"
        Me.TabPage_Anzeigetexte.UseVisualStyleBackColor = True
        '
        'GroupBox_TexteUpdate
        '
        Me.GroupBox_TexteUpdate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_TexteUpdate.Controls.Add(Me.Button_Update)
        Me.GroupBox_TexteUpdate.Controls.Add(Me.RichTextBox_AlleTexte)
        Me.GroupBox_TexteUpdate.Controls.Add(Me.RadioButton_MarkierteTexte)
        Me.GroupBox_TexteUpdate.Controls.Add(Me.RichTextBox_MarkierteTexte)
        Me.GroupBox_TexteUpdate.Controls.Add(Me.RadioButton_AlleTexte)
        Me.GroupBox_TexteUpdate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_TexteUpdate.Location = New System.Drawing.Point(4, 613)
        Me.GroupBox_TexteUpdate.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_TexteUpdate.Name = "GroupBox_TexteUpdate"
        Me.GroupBox_TexteUpdate.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_TexteUpdate.Size = New System.Drawing.Size(965, 154)
        Me.GroupBox_TexteUpdate.TabIndex = 4
        Me.GroupBox_TexteUpdate.TabStop = False
        Me.GroupBox_TexteUpdate.Text = "Texte Update"
        '
        'Button_Update
        '
        Me.Button_Update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Update.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Update.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Update.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Update.ForeColor = System.Drawing.Color.White
        Me.Button_Update.Location = New System.Drawing.Point(749, 102)
        Me.Button_Update.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_Update.Name = "Button_Update"
        Me.Button_Update.Size = New System.Drawing.Size(188, 32)
        Me.Button_Update.TabIndex = 57
        Me.Button_Update.Text = "Update"
        Me.Button_Update.UseVisualStyleBackColor = False
        '
        'RichTextBox_AlleTexte
        '
        Me.RichTextBox_AlleTexte.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox_AlleTexte.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox_AlleTexte.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox_AlleTexte.Location = New System.Drawing.Point(245, 86)
        Me.RichTextBox_AlleTexte.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RichTextBox_AlleTexte.Name = "RichTextBox_AlleTexte"
        Me.RichTextBox_AlleTexte.Size = New System.Drawing.Size(436, 48)
        Me.RichTextBox_AlleTexte.TabIndex = 59
        Me.RichTextBox_AlleTexte.Text = "Alle Texte der Konfiguration werden durch die Texte aus dem Texte-Archiv ersetzt." &
    ""
        '
        'RadioButton_MarkierteTexte
        '
        Me.RadioButton_MarkierteTexte.AutoSize = True
        Me.RadioButton_MarkierteTexte.Checked = True
        Me.RadioButton_MarkierteTexte.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_MarkierteTexte.Location = New System.Drawing.Point(48, 39)
        Me.RadioButton_MarkierteTexte.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton_MarkierteTexte.Name = "RadioButton_MarkierteTexte"
        Me.RadioButton_MarkierteTexte.Size = New System.Drawing.Size(141, 22)
        Me.RadioButton_MarkierteTexte.TabIndex = 60
        Me.RadioButton_MarkierteTexte.TabStop = True
        Me.RadioButton_MarkierteTexte.Text = "Markierte Texte"
        Me.RadioButton_MarkierteTexte.UseVisualStyleBackColor = True
        '
        'RichTextBox_MarkierteTexte
        '
        Me.RichTextBox_MarkierteTexte.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox_MarkierteTexte.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox_MarkierteTexte.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox_MarkierteTexte.Location = New System.Drawing.Point(245, 39)
        Me.RichTextBox_MarkierteTexte.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RichTextBox_MarkierteTexte.Name = "RichTextBox_MarkierteTexte"
        Me.RichTextBox_MarkierteTexte.Size = New System.Drawing.Size(436, 44)
        Me.RichTextBox_MarkierteTexte.TabIndex = 58
        Me.RichTextBox_MarkierteTexte.Text = "Die markierten Texte werden durch die Texte des Texte-Archivs ersetzt."
        '
        'RadioButton_AlleTexte
        '
        Me.RadioButton_AlleTexte.AutoSize = True
        Me.RadioButton_AlleTexte.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_AlleTexte.Location = New System.Drawing.Point(48, 86)
        Me.RadioButton_AlleTexte.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton_AlleTexte.Name = "RadioButton_AlleTexte"
        Me.RadioButton_AlleTexte.Size = New System.Drawing.Size(99, 22)
        Me.RadioButton_AlleTexte.TabIndex = 61
        Me.RadioButton_AlleTexte.Text = "Alle Texte"
        Me.RadioButton_AlleTexte.UseVisualStyleBackColor = True
        '
        'Groupbox_TexteBearbeiten
        '
        Me.Groupbox_TexteBearbeiten.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Groupbox_TexteBearbeiten.Controls.Add(Me.Label_VersionWert)
        Me.Groupbox_TexteBearbeiten.Controls.Add(Me.Label_Version)
        Me.Groupbox_TexteBearbeiten.Controls.Add(Me.DataGrid_Texte)
        Me.Groupbox_TexteBearbeiten.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupbox_TexteBearbeiten.Location = New System.Drawing.Point(4, 4)
        Me.Groupbox_TexteBearbeiten.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Groupbox_TexteBearbeiten.Name = "Groupbox_TexteBearbeiten"
        Me.Groupbox_TexteBearbeiten.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Groupbox_TexteBearbeiten.Size = New System.Drawing.Size(965, 602)
        Me.Groupbox_TexteBearbeiten.TabIndex = 3
        Me.Groupbox_TexteBearbeiten.TabStop = False
        Me.Groupbox_TexteBearbeiten.Text = "Texte bearbeiten"
        '
        'Label_VersionWert
        '
        Me.Label_VersionWert.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_VersionWert.AutoSize = True
        Me.Label_VersionWert.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_VersionWert.Location = New System.Drawing.Point(883, 18)
        Me.Label_VersionWert.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_VersionWert.Name = "Label_VersionWert"
        Me.Label_VersionWert.Size = New System.Drawing.Size(52, 18)
        Me.Label_VersionWert.TabIndex = 9
        Me.Label_VersionWert.Text = "TX.XX"
        '
        'Label_Version
        '
        Me.Label_Version.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Version.AutoSize = True
        Me.Label_Version.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Version.Location = New System.Drawing.Point(801, 18)
        Me.Label_Version.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Version.Name = "Label_Version"
        Me.Label_Version.Size = New System.Drawing.Size(65, 18)
        Me.Label_Version.TabIndex = 8
        Me.Label_Version.Text = "Version:"
        '
        'DataGrid_Texte
        '
        Me.DataGrid_Texte.AllowUserToAddRows = False
        Me.DataGrid_Texte.AllowUserToDeleteRows = False
        Me.DataGrid_Texte.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_Texte.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGrid_Texte.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid_Texte.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_Texte.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_Texte.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_Texte.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.DataGrid_Texte.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Texte.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGrid_Texte.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_Texte.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TX_TextNb, Me.TX_Length, Me.TX_Text_1, Me.TX_Text_2, Me.TX_Text_3, Me.TX_Text_4, Me.TX_Text_5, Me.TX_Text_6})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_Texte.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGrid_Texte.Location = New System.Drawing.Point(23, 41)
        Me.DataGrid_Texte.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataGrid_Texte.MultiSelect = False
        Me.DataGrid_Texte.Name = "DataGrid_Texte"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Texte.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGrid_Texte.RowHeadersWidth = 20
        Me.DataGrid_Texte.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_Texte.RowTemplate.Height = 18
        Me.DataGrid_Texte.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_Texte.Size = New System.Drawing.Size(915, 534)
        Me.DataGrid_Texte.TabIndex = 6
        '
        'TX_TextNb
        '
        Me.TX_TextNb.DataPropertyName = "TX_TextNb"
        Me.TX_TextNb.FillWeight = 25.0!
        Me.TX_TextNb.HeaderText = "Nr"
        Me.TX_TextNb.Name = "TX_TextNb"
        '
        'TX_Length
        '
        Me.TX_Length.DataPropertyName = "TX_Length"
        Me.TX_Length.FillWeight = 40.0!
        Me.TX_Length.HeaderText = "Länge"
        Me.TX_Length.Name = "TX_Length"
        '
        'TX_Text_1
        '
        Me.TX_Text_1.DataPropertyName = "TX_Text_1"
        Me.TX_Text_1.HeaderText = "Deutsch"
        Me.TX_Text_1.MaxInputLength = 20
        Me.TX_Text_1.Name = "TX_Text_1"
        '
        'TX_Text_2
        '
        Me.TX_Text_2.DataPropertyName = "TX_Text_2"
        Me.TX_Text_2.HeaderText = "Französisch"
        Me.TX_Text_2.MaxInputLength = 20
        Me.TX_Text_2.Name = "TX_Text_2"
        '
        'TX_Text_3
        '
        Me.TX_Text_3.DataPropertyName = "TX_Text_3"
        Me.TX_Text_3.HeaderText = "Englisch"
        Me.TX_Text_3.MaxInputLength = 20
        Me.TX_Text_3.Name = "TX_Text_3"
        '
        'TX_Text_4
        '
        Me.TX_Text_4.DataPropertyName = "TX_Text_4"
        Me.TX_Text_4.HeaderText = "Holländisch"
        Me.TX_Text_4.MaxInputLength = 20
        Me.TX_Text_4.Name = "TX_Text_4"
        '
        'TX_Text_5
        '
        Me.TX_Text_5.DataPropertyName = "TX_Text_5"
        Me.TX_Text_5.HeaderText = "Tschechisch"
        Me.TX_Text_5.MaxInputLength = 20
        Me.TX_Text_5.Name = "TX_Text_5"
        '
        'TX_Text_6
        '
        Me.TX_Text_6.DataPropertyName = "TX_Text_6"
        Me.TX_Text_6.HeaderText = "Schwedisch"
        Me.TX_Text_6.MaxInputLength = 20
        Me.TX_Text_6.Name = "TX_Text_6"
        '
        'Anzeigetexte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMinSize = New System.Drawing.Size(738, 654)
        Me.Controls.Add(Me.TabControl_Anzeigetexte)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "Anzeigetexte"
        Me.Size = New System.Drawing.Size(984, 805)
        Me.TabControl_Anzeigetexte.ResumeLayout(False)
        Me.TabPage_Anzeigetexte.ResumeLayout(False)
        Me.GroupBox_TexteUpdate.ResumeLayout(False)
        Me.GroupBox_TexteUpdate.PerformLayout()
        Me.Groupbox_TexteBearbeiten.ResumeLayout(False)
        Me.Groupbox_TexteBearbeiten.PerformLayout()
        CType(Me.DataGrid_Texte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl_Anzeigetexte As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_Anzeigetexte As System.Windows.Forms.TabPage
    Friend WithEvents Groupbox_TexteBearbeiten As System.Windows.Forms.GroupBox
    Friend WithEvents DataGrid_Texte As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox_TexteUpdate As System.Windows.Forms.GroupBox
    Friend WithEvents Button_Update As System.Windows.Forms.Button
    Friend WithEvents RichTextBox_AlleTexte As System.Windows.Forms.RichTextBox
    Friend WithEvents RadioButton_MarkierteTexte As System.Windows.Forms.RadioButton
    Friend WithEvents RichTextBox_MarkierteTexte As System.Windows.Forms.RichTextBox
    Friend WithEvents RadioButton_AlleTexte As System.Windows.Forms.RadioButton
    Friend WithEvents Label_VersionWert As System.Windows.Forms.Label
    Friend WithEvents Label_Version As System.Windows.Forms.Label
    Friend WithEvents TX_TextNb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TX_Length As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TX_Text_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TX_Text_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TX_Text_3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TX_Text_4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TX_Text_5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TX_Text_6 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
