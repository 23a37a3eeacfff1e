<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Menu_Pfade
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Menu_Pfade))
        Me.Label_Applikation = New System.Windows.Forms.Label()
        Me.Label_Daten = New System.Windows.Forms.Label()
        Me.TextBox_Applikationspfad = New System.Windows.Forms.TextBox()
        Me.TextBox_Datenpfad = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label_Applikation
        '
        Me.Label_Applikation.AutoSize = True
        Me.Label_Applikation.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Applikation.Location = New System.Drawing.Point(22, 18)
        Me.Label_Applikation.Name = "Label_Applikation"
        Me.Label_Applikation.Size = New System.Drawing.Size(73, 15)
        Me.Label_Applikation.TabIndex = 0
        Me.Label_Applikation.Text = "Applikation:"
        '
        'Label_Daten
        '
        Me.Label_Daten.AutoSize = True
        Me.Label_Daten.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Daten.Location = New System.Drawing.Point(26, 85)
        Me.Label_Daten.Name = "Label_Daten"
        Me.Label_Daten.Size = New System.Drawing.Size(43, 15)
        Me.Label_Daten.TabIndex = 1
        Me.Label_Daten.Text = "Daten:"
        '
        'TextBox_Applikationspfad
        '
        Me.TextBox_Applikationspfad.Location = New System.Drawing.Point(26, 38)
        Me.TextBox_Applikationspfad.Name = "TextBox_Applikationspfad"
        Me.TextBox_Applikationspfad.Size = New System.Drawing.Size(637, 21)
        Me.TextBox_Applikationspfad.TabIndex = 2
        Me.TextBox_Applikationspfad.TabStop = False
        '
        'TextBox_Datenpfad
        '
        Me.TextBox_Datenpfad.Location = New System.Drawing.Point(26, 105)
        Me.TextBox_Datenpfad.Name = "TextBox_Datenpfad"
        Me.TextBox_Datenpfad.Size = New System.Drawing.Size(637, 21)
        Me.TextBox_Datenpfad.TabIndex = 3
        Me.TextBox_Datenpfad.TabStop = False
        '
        'Menu_Pfade
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(687, 157)
        Me.Controls.Add(Me.TextBox_Datenpfad)
        Me.Controls.Add(Me.TextBox_Applikationspfad)
        Me.Controls.Add(Me.Label_Daten)
        Me.Controls.Add(Me.Label_Applikation)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Menu_Pfade"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pfade"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_Applikation As System.Windows.Forms.Label
    Friend WithEvents Label_Daten As System.Windows.Forms.Label
    Friend WithEvents TextBox_Applikationspfad As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Datenpfad As System.Windows.Forms.TextBox
End Class
