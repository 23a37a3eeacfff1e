<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Touch_Dateiauswahl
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
        Me.Label_Anzahl = New System.Windows.Forms.Label()
        Me.OpenFileDialog_Hinzufuegen = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog_Loeschen = New System.Windows.Forms.OpenFileDialog()
        Me.Button_Loeschen = New System.Windows.Forms.Button()
        Me.CheckBox_Auswahl = New System.Windows.Forms.CheckBox()
        Me.ComboBox_Auswahl = New System.Windows.Forms.ComboBox()
        Me.Button_Hinzufuegen = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label_Anzahl
        '
        Me.Label_Anzahl.AutoSize = True
        Me.Label_Anzahl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Anzahl.Location = New System.Drawing.Point(149, 8)
        Me.Label_Anzahl.Name = "Label_Anzahl"
        Me.Label_Anzahl.Size = New System.Drawing.Size(184, 27)
        Me.Label_Anzahl.TabIndex = 107
        Me.Label_Anzahl.Text = "25 Direktwahlen"
        '
        'Button_Loeschen
        '
        Me.Button_Loeschen.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Loeschen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Loeschen.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Loeschen.ForeColor = System.Drawing.Color.White
        Me.Button_Loeschen.Location = New System.Drawing.Point(513, 0)
        Me.Button_Loeschen.Name = "Button_Loeschen"
        Me.Button_Loeschen.Size = New System.Drawing.Size(141, 28)
        Me.Button_Loeschen.TabIndex = 133
        Me.Button_Loeschen.Text = "Löschen"
        Me.Button_Loeschen.UseVisualStyleBackColor = False
        '
        'CheckBox_Auswahl
        '
        Me.CheckBox_Auswahl.AutoSize = True
        Me.CheckBox_Auswahl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Auswahl.Location = New System.Drawing.Point(0, 7)
        Me.CheckBox_Auswahl.Name = "CheckBox_Auswahl"
        Me.CheckBox_Auswahl.Size = New System.Drawing.Size(190, 31)
        Me.CheckBox_Auswahl.TabIndex = 132
        Me.CheckBox_Auswahl.Text = "Direktwahlen:"
        Me.CheckBox_Auswahl.UseVisualStyleBackColor = True
        '
        'ComboBox_Auswahl
        '
        Me.ComboBox_Auswahl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Auswahl.FormattingEnabled = True
        Me.ComboBox_Auswahl.Location = New System.Drawing.Point(152, 4)
        Me.ComboBox_Auswahl.Name = "ComboBox_Auswahl"
        Me.ComboBox_Auswahl.Size = New System.Drawing.Size(208, 35)
        Me.ComboBox_Auswahl.TabIndex = 130
        '
        'Button_Hinzufuegen
        '
        Me.Button_Hinzufuegen.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Hinzufuegen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Hinzufuegen.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Hinzufuegen.ForeColor = System.Drawing.Color.White
        Me.Button_Hinzufuegen.Location = New System.Drawing.Point(366, 0)
        Me.Button_Hinzufuegen.Name = "Button_Hinzufuegen"
        Me.Button_Hinzufuegen.Size = New System.Drawing.Size(141, 28)
        Me.Button_Hinzufuegen.TabIndex = 131
        Me.Button_Hinzufuegen.Text = "Hinzufügen"
        Me.Button_Hinzufuegen.UseVisualStyleBackColor = False
        '
        'Touch_Dateiauswahl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(13.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label_Anzahl)
        Me.Controls.Add(Me.Button_Loeschen)
        Me.Controls.Add(Me.CheckBox_Auswahl)
        Me.Controls.Add(Me.ComboBox_Auswahl)
        Me.Controls.Add(Me.Button_Hinzufuegen)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Touch_Dateiauswahl"
        Me.Size = New System.Drawing.Size(713, 30)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_Anzahl As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog_Hinzufuegen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog_Loeschen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button_Loeschen As System.Windows.Forms.Button
    Friend WithEvents CheckBox_Auswahl As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_Auswahl As System.Windows.Forms.ComboBox
    Friend WithEvents Button_Hinzufuegen As System.Windows.Forms.Button

End Class
