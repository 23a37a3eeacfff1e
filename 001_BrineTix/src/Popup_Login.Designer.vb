<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Popup_Login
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Popup_Login))
        Me.Button_Anmelden = New System.Windows.Forms.Button()
        Me.Button_Abbrechen = New System.Windows.Forms.Button()
        Me.Label_Passwort = New System.Windows.Forms.Label()
        Me.TextBox_Passwort = New System.Windows.Forms.TextBox()
        Me.TextBox_Benutzernamen = New System.Windows.Forms.TextBox()
        Me.Label_Benutzer = New System.Windows.Forms.Label()
        Me.RichTextBox_Anmeldung = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'Button_Anmelden
        '
        Me.Button_Anmelden.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button_Anmelden.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Anmelden.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Anmelden.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Anmelden.ForeColor = System.Drawing.Color.White
        Me.Button_Anmelden.Location = New System.Drawing.Point(190, 149)
        Me.Button_Anmelden.Name = "Button_Anmelden"
        Me.Button_Anmelden.Size = New System.Drawing.Size(164, 30)
        Me.Button_Anmelden.TabIndex = 34
        Me.Button_Anmelden.Text = "Anmelden"
        Me.Button_Anmelden.UseVisualStyleBackColor = False
        '
        'Button_Abbrechen
        '
        Me.Button_Abbrechen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button_Abbrechen.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Abbrechen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Abbrechen.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Abbrechen.ForeColor = System.Drawing.Color.White
        Me.Button_Abbrechen.Location = New System.Drawing.Point(19, 149)
        Me.Button_Abbrechen.Name = "Button_Abbrechen"
        Me.Button_Abbrechen.Size = New System.Drawing.Size(164, 30)
        Me.Button_Abbrechen.TabIndex = 35
        Me.Button_Abbrechen.Text = "Abbrechen"
        Me.Button_Abbrechen.UseVisualStyleBackColor = False
        '
        'Label_Passwort
        '
        Me.Label_Passwort.AutoSize = True
        Me.Label_Passwort.Location = New System.Drawing.Point(63, 105)
        Me.Label_Passwort.Name = "Label_Passwort"
        Me.Label_Passwort.Size = New System.Drawing.Size(62, 15)
        Me.Label_Passwort.TabIndex = 33
        Me.Label_Passwort.Text = "Passwort:"
        '
        'TextBox_Passwort
        '
        Me.TextBox_Passwort.Location = New System.Drawing.Point(150, 102)
        Me.TextBox_Passwort.MaxLength = 20
        Me.TextBox_Passwort.Name = "TextBox_Passwort"
        Me.TextBox_Passwort.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox_Passwort.Size = New System.Drawing.Size(158, 21)
        Me.TextBox_Passwort.TabIndex = 30
        Me.TextBox_Passwort.UseSystemPasswordChar = True
        '
        'TextBox_Benutzernamen
        '
        Me.TextBox_Benutzernamen.Location = New System.Drawing.Point(150, 70)
        Me.TextBox_Benutzernamen.MaxLength = 20
        Me.TextBox_Benutzernamen.Name = "TextBox_Benutzernamen"
        Me.TextBox_Benutzernamen.Size = New System.Drawing.Size(158, 21)
        Me.TextBox_Benutzernamen.TabIndex = 29
        '
        'Label_Benutzer
        '
        Me.Label_Benutzer.AutoSize = True
        Me.Label_Benutzer.Location = New System.Drawing.Point(63, 74)
        Me.Label_Benutzer.Name = "Label_Benutzer"
        Me.Label_Benutzer.Size = New System.Drawing.Size(58, 15)
        Me.Label_Benutzer.TabIndex = 32
        Me.Label_Benutzer.Text = "Benutzer:"
        '
        'RichTextBox_Anmeldung
        '
        Me.RichTextBox_Anmeldung.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox_Anmeldung.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox_Anmeldung.Location = New System.Drawing.Point(21, 21)
        Me.RichTextBox_Anmeldung.Name = "RichTextBox_Anmeldung"
        Me.RichTextBox_Anmeldung.ReadOnly = True
        Me.RichTextBox_Anmeldung.Size = New System.Drawing.Size(314, 50)
        Me.RichTextBox_Anmeldung.TabIndex = 31
        Me.RichTextBox_Anmeldung.TabStop = False
        Me.RichTextBox_Anmeldung.Text = "Bitte melden Sie sich mit ihrem Benutzernamen und Passwort an."
        '
        'Popup_Login
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(374, 191)
        Me.Controls.Add(Me.Button_Abbrechen)
        Me.Controls.Add(Me.Button_Anmelden)
        Me.Controls.Add(Me.RichTextBox_Anmeldung)
        Me.Controls.Add(Me.Label_Passwort)
        Me.Controls.Add(Me.TextBox_Benutzernamen)
        Me.Controls.Add(Me.Label_Benutzer)
        Me.Controls.Add(Me.TextBox_Passwort)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Popup_Login"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Valrivan Konfigurator - Anmeldung"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_Anmelden As System.Windows.Forms.Button
    Friend WithEvents Button_Abbrechen As System.Windows.Forms.Button
    Friend WithEvents Label_Passwort As System.Windows.Forms.Label
    Friend WithEvents TextBox_Passwort As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Benutzernamen As System.Windows.Forms.TextBox
    Friend WithEvents Label_Benutzer As System.Windows.Forms.Label
    Friend WithEvents RichTextBox_Anmeldung As System.Windows.Forms.RichTextBox
End Class
