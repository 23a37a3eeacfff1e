<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Popup_Dosierung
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
        Me.GroupBox_Dosierung = New System.Windows.Forms.GroupBox()
        Me.DataGrid_Dosierung = New System.Windows.Forms.DataGridView()
        Me.DOS_Key = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DOS_Retry = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DOS_BID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DOS_CID1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DOS_CID2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DOS_Delay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DOS_Dur = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DOS_Func = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DOS_Par1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DOS_Par2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DOS_Par3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DOS_Par4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button_OK = New System.Windows.Forms.Button()
        Me.Button_Abbrechen = New System.Windows.Forms.Button()
        Me.GroupBox_Dosierung.SuspendLayout()
        CType(Me.DataGrid_Dosierung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox_Dosierung
        '
        Me.GroupBox_Dosierung.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Dosierung.Controls.Add(Me.DataGrid_Dosierung)
        Me.GroupBox_Dosierung.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.GroupBox_Dosierung.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox_Dosierung.Name = "GroupBox_Dosierung"
        Me.GroupBox_Dosierung.Size = New System.Drawing.Size(984, 380)
        Me.GroupBox_Dosierung.TabIndex = 0
        Me.GroupBox_Dosierung.TabStop = False
        Me.GroupBox_Dosierung.Text = "Dosierung"
        '
        'DataGrid_Dosierung
        '
        Me.DataGrid_Dosierung.AllowUserToAddRows = False
        Me.DataGrid_Dosierung.AllowUserToDeleteRows = False
        Me.DataGrid_Dosierung.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_Dosierung.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGrid_Dosierung.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid_Dosierung.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_Dosierung.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_Dosierung.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_Dosierung.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.DataGrid_Dosierung.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Dosierung.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGrid_Dosierung.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_Dosierung.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DOS_Key, Me.DOS_Retry, Me.DOS_BID, Me.DOS_CID1, Me.DOS_CID2, Me.DOS_Delay, Me.DOS_Dur, Me.DOS_Func, Me.DOS_Par1, Me.DOS_Par2, Me.DOS_Par3, Me.DOS_Par4})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_Dosierung.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGrid_Dosierung.Location = New System.Drawing.Point(20, 31)
        Me.DataGrid_Dosierung.MultiSelect = False
        Me.DataGrid_Dosierung.Name = "DataGrid_Dosierung"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Dosierung.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGrid_Dosierung.RowHeadersVisible = False
        Me.DataGrid_Dosierung.RowHeadersWidth = 20
        Me.DataGrid_Dosierung.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_Dosierung.RowTemplate.Height = 18
        Me.DataGrid_Dosierung.Size = New System.Drawing.Size(942, 330)
        Me.DataGrid_Dosierung.TabIndex = 0
        '
        'DOS_Key
        '
        Me.DOS_Key.DataPropertyName = "DOS_Key"
        Me.DOS_Key.HeaderText = "Key"
        Me.DOS_Key.Name = "DOS_Key"
        Me.DOS_Key.ReadOnly = True
        Me.DOS_Key.Visible = False
        '
        'DOS_Retry
        '
        Me.DOS_Retry.DataPropertyName = "DOS_Retry"
        Me.DOS_Retry.FillWeight = 20.0!
        Me.DOS_Retry.HeaderText = "R"
        Me.DOS_Retry.Name = "DOS_Retry"
        Me.DOS_Retry.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DOS_BID
        '
        Me.DOS_BID.DataPropertyName = "DOS_BID"
        Me.DOS_BID.FillWeight = 30.0!
        Me.DOS_BID.HeaderText = "Nr."
        Me.DOS_BID.Name = "DOS_BID"
        Me.DOS_BID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DOS_CID1
        '
        Me.DOS_CID1.DataPropertyName = "DOS_CID1"
        Me.DOS_CID1.FillWeight = 40.0!
        Me.DOS_CID1.HeaderText = "Nach"
        Me.DOS_CID1.Name = "DOS_CID1"
        Me.DOS_CID1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DOS_CID2
        '
        Me.DOS_CID2.DataPropertyName = "DOS_CID2"
        Me.DOS_CID2.FillWeight = 40.0!
        Me.DOS_CID2.HeaderText = "und"
        Me.DOS_CID2.Name = "DOS_CID2"
        Me.DOS_CID2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DOS_Delay
        '
        Me.DOS_Delay.DataPropertyName = "DOS_Delay"
        Me.DOS_Delay.FillWeight = 50.0!
        Me.DOS_Delay.HeaderText = "Verzug"
        Me.DOS_Delay.Name = "DOS_Delay"
        Me.DOS_Delay.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DOS_Dur
        '
        Me.DOS_Dur.DataPropertyName = "DOS_Dur"
        Me.DOS_Dur.FillWeight = 50.0!
        Me.DOS_Dur.HeaderText = "Dauer"
        Me.DOS_Dur.Name = "DOS_Dur"
        Me.DOS_Dur.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DOS_Func
        '
        Me.DOS_Func.DataPropertyName = "DOS_Func"
        Me.DOS_Func.FillWeight = 140.0!
        Me.DOS_Func.HeaderText = "Funktion"
        Me.DOS_Func.Name = "DOS_Func"
        '
        'DOS_Par1
        '
        Me.DOS_Par1.DataPropertyName = "DOS_Par1"
        Me.DOS_Par1.FillWeight = 83.0!
        Me.DOS_Par1.HeaderText = "Parameter1"
        Me.DOS_Par1.Name = "DOS_Par1"
        Me.DOS_Par1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DOS_Par2
        '
        Me.DOS_Par2.DataPropertyName = "DOS_Par2"
        Me.DOS_Par2.FillWeight = 83.0!
        Me.DOS_Par2.HeaderText = "Parameter2"
        Me.DOS_Par2.Name = "DOS_Par2"
        Me.DOS_Par2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DOS_Par3
        '
        Me.DOS_Par3.DataPropertyName = "DOS_Par3"
        Me.DOS_Par3.FillWeight = 83.0!
        Me.DOS_Par3.HeaderText = "Parameter3"
        Me.DOS_Par3.Name = "DOS_Par3"
        Me.DOS_Par3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DOS_Par4
        '
        Me.DOS_Par4.DataPropertyName = "DOS_Par4"
        Me.DOS_Par4.FillWeight = 83.0!
        Me.DOS_Par4.HeaderText = "Parameter4"
        Me.DOS_Par4.Name = "DOS_Par4"
        Me.DOS_Par4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Button_OK
        '
        Me.Button_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_OK.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_OK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_OK.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_OK.ForeColor = System.Drawing.Color.White
        Me.Button_OK.Location = New System.Drawing.Point(832, 401)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(164, 30)
        Me.Button_OK.TabIndex = 2
        Me.Button_OK.Text = "OK"
        Me.Button_OK.UseVisualStyleBackColor = False
        '
        'Button_Abbrechen
        '
        Me.Button_Abbrechen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_Abbrechen.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Abbrechen.CausesValidation = False
        Me.Button_Abbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_Abbrechen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Abbrechen.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Abbrechen.ForeColor = System.Drawing.Color.White
        Me.Button_Abbrechen.Location = New System.Drawing.Point(12, 401)
        Me.Button_Abbrechen.Name = "Button_Abbrechen"
        Me.Button_Abbrechen.Size = New System.Drawing.Size(164, 30)
        Me.Button_Abbrechen.TabIndex = 1
        Me.Button_Abbrechen.Text = "Abbrechen"
        Me.Button_Abbrechen.UseVisualStyleBackColor = False
        '
        'Popup_Dosierung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button_Abbrechen
        Me.ClientSize = New System.Drawing.Size(1008, 440)
        Me.Controls.Add(Me.Button_Abbrechen)
        Me.Controls.Add(Me.Button_OK)
        Me.Controls.Add(Me.GroupBox_Dosierung)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Popup_Dosierung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dosierung"
        Me.GroupBox_Dosierung.ResumeLayout(False)
        CType(Me.DataGrid_Dosierung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox_Dosierung As System.Windows.Forms.GroupBox
    Friend WithEvents DataGrid_Dosierung As System.Windows.Forms.DataGridView
    Friend WithEvents DOS_Key As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOS_Retry As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOS_BID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOS_CID1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOS_CID2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOS_Delay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOS_Dur As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOS_Func As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DOS_Par1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOS_Par2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOS_Par3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOS_Par4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button_OK As System.Windows.Forms.Button
    Friend WithEvents Button_Abbrechen As System.Windows.Forms.Button
End Class
