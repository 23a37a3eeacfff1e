<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Hauptform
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
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.MenuItem_Datei = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Diagnose = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Pfade = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Drucken = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Benutzerwechsel = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Beenden = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Druck_AutomatenDefinition = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Druck_Direkttastatur = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Druck_Zehnertastatur = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Druck_Touchscreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Druck_Systemparameter = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Druck_ProduktionsUnterlagen = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Druck_Heizparameter = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Druck_Becherwerk = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Druck_Mahlwerk = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Druck_Dosierungen = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel_Menu = New System.Windows.Forms.Panel()
        Me.Button_Konfiguration = New System.Windows.Forms.Button()
        Me.Button_Archive = New System.Windows.Forms.Button()
        Me.MenuButton1 = New System.Windows.Forms.Button()
        Me.MenuButton2 = New System.Windows.Forms.Button()
        Me.MenuButton3 = New System.Windows.Forms.Button()
        Me.MenuButton4 = New System.Windows.Forms.Button()
        Me.MenuButton5 = New System.Windows.Forms.Button()
        Me.MenuButton6 = New System.Windows.Forms.Button()
        Me.MenuButton7 = New System.Windows.Forms.Button()
        Me.MenuButton8 = New System.Windows.Forms.Button()
        Me.Button_German = New System.Windows.Forms.Button()
        Me.Button_French = New System.Windows.Forms.Button()
        Me.Button_English = New System.Windows.Forms.Button()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.StatusLabel_AktuellGeladeneKonfiguration = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabel_Konf = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabel_Standort = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabel_Beschr = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabel_Date = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabel_Time = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabel_Version = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PrintPreviewDialog = New System.Windows.Forms.PrintPreviewDialog()
        Me.MenuStrip.SuspendLayout()
        Me.Panel_Menu.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem_Datei, Me.MenuItem_Diagnose})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1008, 24)
        Me.MenuStrip.TabIndex = 0
        '
        'MenuItem_Datei
        '
        Me.MenuItem_Datei.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem_Pfade, Me.MenuItem_Drucken, Me.MenuItem_Benutzerwechsel, Me.MenuItem_Beenden})
        Me.MenuItem_Datei.Name = "MenuItem_Datei"
        Me.MenuItem_Datei.Size = New System.Drawing.Size(60, 20)
        Me.MenuItem_Datei.Text = "Datei"
        '
        'MenuItem_Diagnose
        '
        Me.MenuItem_Diagnose.Name = "MenuItem_Diagnose"
        Me.MenuItem_Diagnose.Size = New System.Drawing.Size(60, 20)
        Me.MenuItem_Diagnose.Text = "Diagnose"
        '
        'MenuItem_Pfade
        '
        Me.MenuItem_Pfade.Name = "MenuItem_Pfade"
        Me.MenuItem_Pfade.Size = New System.Drawing.Size(200, 22)
        Me.MenuItem_Pfade.Text = "Pfade"
        '
        'MenuItem_Drucken
        '
        Me.MenuItem_Drucken.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem_Druck_AutomatenDefinition, Me.MenuItem_Druck_Direkttastatur, Me.MenuItem_Druck_Zehnertastatur, Me.MenuItem_Druck_Touchscreen, Me.MenuItem_Druck_Systemparameter, Me.MenuItem_Druck_ProduktionsUnterlagen, Me.MenuItem_Druck_Heizparameter, Me.MenuItem_Druck_Becherwerk, Me.MenuItem_Druck_Mahlwerk, Me.MenuItem_Druck_Dosierungen})
        Me.MenuItem_Drucken.Name = "MenuItem_Drucken"
        Me.MenuItem_Drucken.Size = New System.Drawing.Size(200, 22)
        Me.MenuItem_Drucken.Text = "Drucken"
        '
        'MenuItem_Benutzerwechsel
        '
        Me.MenuItem_Benutzerwechsel.Name = "MenuItem_Benutzerwechsel"
        Me.MenuItem_Benutzerwechsel.Size = New System.Drawing.Size(200, 22)
        Me.MenuItem_Benutzerwechsel.Text = "Benutzerwechsel"
        '
        'MenuItem_Beenden
        '
        Me.MenuItem_Beenden.Name = "MenuItem_Beenden"
        Me.MenuItem_Beenden.Size = New System.Drawing.Size(200, 22)
        Me.MenuItem_Beenden.Text = "Beenden"
        '
        'MenuItem_Druck_AutomatenDefinition
        '
        Me.MenuItem_Druck_AutomatenDefinition.Name = "MenuItem_Druck_AutomatenDefinition"
        Me.MenuItem_Druck_AutomatenDefinition.Size = New System.Drawing.Size(200, 22)
        Me.MenuItem_Druck_AutomatenDefinition.Text = "Automatentyp"
        '
        'MenuItem_Druck_Direkttastatur
        '
        Me.MenuItem_Druck_Direkttastatur.Name = "MenuItem_Druck_Direkttastatur"
        Me.MenuItem_Druck_Direkttastatur.Size = New System.Drawing.Size(200, 22)
        Me.MenuItem_Druck_Direkttastatur.Text = "Direkttastatur"
        '
        'MenuItem_Druck_Zehnertastatur
        '
        Me.MenuItem_Druck_Zehnertastatur.Name = "MenuItem_Druck_Zehnertastatur"
        Me.MenuItem_Druck_Zehnertastatur.Size = New System.Drawing.Size(200, 22)
        Me.MenuItem_Druck_Zehnertastatur.Text = "Zehnertastatur"
        '
        'MenuItem_Druck_Touchscreen
        '
        Me.MenuItem_Druck_Touchscreen.Name = "MenuItem_Druck_Touchscreen"
        Me.MenuItem_Druck_Touchscreen.Size = New System.Drawing.Size(200, 22)
        Me.MenuItem_Druck_Touchscreen.Text = "Touchscreen"
        '
        'MenuItem_Druck_Systemparameter
        '
        Me.MenuItem_Druck_Systemparameter.Name = "MenuItem_Druck_Systemparameter"
        Me.MenuItem_Druck_Systemparameter.Size = New System.Drawing.Size(200, 22)
        Me.MenuItem_Druck_Systemparameter.Text = "Systemparameter"
        '
        'MenuItem_Druck_ProduktionsUnterlagen
        '
        Me.MenuItem_Druck_ProduktionsUnterlagen.Name = "MenuItem_Druck_ProduktionsUnterlagen"
        Me.MenuItem_Druck_ProduktionsUnterlagen.Size = New System.Drawing.Size(200, 22)
        Me.MenuItem_Druck_ProduktionsUnterlagen.Text = "Produktionsunterlagen"
        '
        'MenuItem_Druck_Heizparameter
        '
        Me.MenuItem_Druck_Heizparameter.Name = "MenuItem_Druck_Heizparameter"
        Me.MenuItem_Druck_Heizparameter.Size = New System.Drawing.Size(200, 22)
        Me.MenuItem_Druck_Heizparameter.Text = "Heizparameter"
        '
        'MenuItem_Druck_Becherwerk
        '
        Me.MenuItem_Druck_Becherwerk.Name = "MenuItem_Druck_Becherwerk"
        Me.MenuItem_Druck_Becherwerk.Size = New System.Drawing.Size(200, 22)
        Me.MenuItem_Druck_Becherwerk.Text = "Becherwerk"
        '
        'MenuItem_Druck_Mahlwerk
        '
        Me.MenuItem_Druck_Mahlwerk.Name = "MenuItem_Druck_Mahlwerk"
        Me.MenuItem_Druck_Mahlwerk.Size = New System.Drawing.Size(200, 22)
        Me.MenuItem_Druck_Mahlwerk.Text = "Mahlwerk"
        '
        'MenuItem_Druck_Dosierungen
        '
        Me.MenuItem_Druck_Dosierungen.Name = "MenuItem_Druck_Dosierungen"
        Me.MenuItem_Druck_Dosierungen.Size = New System.Drawing.Size(200, 22)
        Me.MenuItem_Druck_Dosierungen.Text = "Dosierungen"
        '
        'Panel_Menu
        '
        Me.Panel_Menu.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.Panel_Menu.Controls.Add(Me.Button_English)
        Me.Panel_Menu.Controls.Add(Me.Button_French)
        Me.Panel_Menu.Controls.Add(Me.Button_German)
        Me.Panel_Menu.Controls.Add(Me.MenuButton8)
        Me.Panel_Menu.Controls.Add(Me.MenuButton7)
        Me.Panel_Menu.Controls.Add(Me.MenuButton6)
        Me.Panel_Menu.Controls.Add(Me.MenuButton5)
        Me.Panel_Menu.Controls.Add(Me.MenuButton4)
        Me.Panel_Menu.Controls.Add(Me.MenuButton3)
        Me.Panel_Menu.Controls.Add(Me.MenuButton2)
        Me.Panel_Menu.Controls.Add(Me.MenuButton1)
        Me.Panel_Menu.Controls.Add(Me.Button_Archive)
        Me.Panel_Menu.Controls.Add(Me.Button_Konfiguration)
        Me.Panel_Menu.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel_Menu.Location = New System.Drawing.Point(0, 24)
        Me.Panel_Menu.Name = "Panel_Menu"
        Me.Panel_Menu.Size = New System.Drawing.Size(198, 683)
        Me.Panel_Menu.TabIndex = 1
        '
        'Button_Konfiguration
        '
        Me.Button_Konfiguration.BackColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.Button_Konfiguration.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Konfiguration.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Konfiguration.ForeColor = System.Drawing.Color.White
        Me.Button_Konfiguration.Location = New System.Drawing.Point(6, 8)
        Me.Button_Konfiguration.Name = "Button_Konfiguration"
        Me.Button_Konfiguration.Size = New System.Drawing.Size(186, 36)
        Me.Button_Konfiguration.TabIndex = 0
        Me.Button_Konfiguration.Text = "Konfiguration"
        Me.Button_Konfiguration.UseVisualStyleBackColor = False
        '
        'Button_Archive
        '
        Me.Button_Archive.BackColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.Button_Archive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Archive.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Archive.ForeColor = System.Drawing.Color.White
        Me.Button_Archive.Location = New System.Drawing.Point(6, 48)
        Me.Button_Archive.Name = "Button_Archive"
        Me.Button_Archive.Size = New System.Drawing.Size(186, 36)
        Me.Button_Archive.TabIndex = 1
        Me.Button_Archive.Text = "Archive"
        Me.Button_Archive.UseVisualStyleBackColor = False
        '
        'MenuButton1
        '
        Me.MenuButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.MenuButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MenuButton1.ForeColor = System.Drawing.Color.White
        Me.MenuButton1.Location = New System.Drawing.Point(6, 100)
        Me.MenuButton1.Name = "MenuButton1"
        Me.MenuButton1.Size = New System.Drawing.Size(186, 36)
        Me.MenuButton1.TabIndex = 2
        Me.MenuButton1.Text = "MenuButton1"
        Me.MenuButton1.UseVisualStyleBackColor = False
        '
        'MenuButton2
        '
        Me.MenuButton2.BackColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.MenuButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MenuButton2.ForeColor = System.Drawing.Color.White
        Me.MenuButton2.Location = New System.Drawing.Point(6, 142)
        Me.MenuButton2.Name = "MenuButton2"
        Me.MenuButton2.Size = New System.Drawing.Size(186, 36)
        Me.MenuButton2.TabIndex = 3
        Me.MenuButton2.Text = "MenuButton2"
        Me.MenuButton2.UseVisualStyleBackColor = False
        '
        'MenuButton3
        '
        Me.MenuButton3.BackColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.MenuButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MenuButton3.ForeColor = System.Drawing.Color.White
        Me.MenuButton3.Location = New System.Drawing.Point(6, 184)
        Me.MenuButton3.Name = "MenuButton3"
        Me.MenuButton3.Size = New System.Drawing.Size(186, 36)
        Me.MenuButton3.TabIndex = 4
        Me.MenuButton3.Text = "MenuButton3"
        Me.MenuButton3.UseVisualStyleBackColor = False
        '
        'MenuButton4
        '
        Me.MenuButton4.BackColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.MenuButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MenuButton4.ForeColor = System.Drawing.Color.White
        Me.MenuButton4.Location = New System.Drawing.Point(6, 226)
        Me.MenuButton4.Name = "MenuButton4"
        Me.MenuButton4.Size = New System.Drawing.Size(186, 36)
        Me.MenuButton4.TabIndex = 5
        Me.MenuButton4.Text = "MenuButton4"
        Me.MenuButton4.UseVisualStyleBackColor = False
        '
        'MenuButton5
        '
        Me.MenuButton5.BackColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.MenuButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MenuButton5.ForeColor = System.Drawing.Color.White
        Me.MenuButton5.Location = New System.Drawing.Point(6, 268)
        Me.MenuButton5.Name = "MenuButton5"
        Me.MenuButton5.Size = New System.Drawing.Size(186, 36)
        Me.MenuButton5.TabIndex = 6
        Me.MenuButton5.Text = "MenuButton5"
        Me.MenuButton5.UseVisualStyleBackColor = False
        '
        'MenuButton6
        '
        Me.MenuButton6.BackColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.MenuButton6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MenuButton6.ForeColor = System.Drawing.Color.White
        Me.MenuButton6.Location = New System.Drawing.Point(6, 310)
        Me.MenuButton6.Name = "MenuButton6"
        Me.MenuButton6.Size = New System.Drawing.Size(186, 36)
        Me.MenuButton6.TabIndex = 7
        Me.MenuButton6.Text = "MenuButton6"
        Me.MenuButton6.UseVisualStyleBackColor = False
        '
        'MenuButton7
        '
        Me.MenuButton7.BackColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.MenuButton7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MenuButton7.ForeColor = System.Drawing.Color.White
        Me.MenuButton7.Location = New System.Drawing.Point(6, 352)
        Me.MenuButton7.Name = "MenuButton7"
        Me.MenuButton7.Size = New System.Drawing.Size(186, 36)
        Me.MenuButton7.TabIndex = 8
        Me.MenuButton7.Text = "MenuButton7"
        Me.MenuButton7.UseVisualStyleBackColor = False
        '
        'MenuButton8
        '
        Me.MenuButton8.BackColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.MenuButton8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MenuButton8.ForeColor = System.Drawing.Color.White
        Me.MenuButton8.Location = New System.Drawing.Point(6, 394)
        Me.MenuButton8.Name = "MenuButton8"
        Me.MenuButton8.Size = New System.Drawing.Size(186, 36)
        Me.MenuButton8.TabIndex = 9
        Me.MenuButton8.Text = "MenuButton8"
        Me.MenuButton8.UseVisualStyleBackColor = False
        '
        'Button_German
        '
        Me.Button_German.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_German.BackColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.Button_German.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_German.ForeColor = System.Drawing.Color.White
        Me.Button_German.Location = New System.Drawing.Point(6, 643)
        Me.Button_German.Name = "Button_German"
        Me.Button_German.Size = New System.Drawing.Size(58, 30)
        Me.Button_German.TabIndex = 10
        Me.Button_German.Text = "Deutsch"
        Me.Button_German.UseVisualStyleBackColor = False
        '
        'Button_French
        '
        Me.Button_French.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_French.BackColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.Button_French.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_French.ForeColor = System.Drawing.Color.White
        Me.Button_French.Location = New System.Drawing.Point(68, 643)
        Me.Button_French.Name = "Button_French"
        Me.Button_French.Size = New System.Drawing.Size(58, 30)
        Me.Button_French.TabIndex = 11
        Me.Button_French.Text = "Français"
        Me.Button_French.UseVisualStyleBackColor = False
        '
        'Button_English
        '
        Me.Button_English.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_English.BackColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.Button_English.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_English.ForeColor = System.Drawing.Color.White
        Me.Button_English.Location = New System.Drawing.Point(130, 643)
        Me.Button_English.Name = "Button_English"
        Me.Button_English.Size = New System.Drawing.Size(58, 30)
        Me.Button_English.TabIndex = 12
        Me.Button_English.Text = "English"
        Me.Button_English.UseVisualStyleBackColor = False
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusLabel_AktuellGeladeneKonfiguration, Me.StatusLabel_Konf, Me.StatusLabel_Standort, Me.StatusLabel_Beschr, Me.StatusLabel_Date, Me.StatusLabel_Time, Me.StatusLabel_Version})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 707)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip.TabIndex = 2
        '
        'StatusLabel_AktuellGeladeneKonfiguration
        '
        Me.StatusLabel_AktuellGeladeneKonfiguration.Name = "StatusLabel_AktuellGeladeneKonfiguration"
        Me.StatusLabel_AktuellGeladeneKonfiguration.Size = New System.Drawing.Size(160, 17)
        Me.StatusLabel_AktuellGeladeneKonfiguration.Text = "aktuell geladene Konfiguration:"
        '
        'StatusLabel_Konf
        '
        Me.StatusLabel_Konf.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.StatusLabel_Konf.Name = "StatusLabel_Konf"
        Me.StatusLabel_Konf.Size = New System.Drawing.Size(60, 17)
        '
        'StatusLabel_Standort
        '
        Me.StatusLabel_Standort.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.StatusLabel_Standort.Name = "StatusLabel_Standort"
        Me.StatusLabel_Standort.Size = New System.Drawing.Size(60, 17)
        '
        'StatusLabel_Beschr
        '
        Me.StatusLabel_Beschr.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.StatusLabel_Beschr.Name = "StatusLabel_Beschr"
        Me.StatusLabel_Beschr.Size = New System.Drawing.Size(60, 17)
        '
        'StatusLabel_Date
        '
        Me.StatusLabel_Date.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.StatusLabel_Date.Name = "StatusLabel_Date"
        Me.StatusLabel_Date.Size = New System.Drawing.Size(60, 17)
        '
        'StatusLabel_Time
        '
        Me.StatusLabel_Time.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.StatusLabel_Time.Name = "StatusLabel_Time"
        Me.StatusLabel_Time.Size = New System.Drawing.Size(60, 17)
        '
        'StatusLabel_Version
        '
        Me.StatusLabel_Version.Name = "StatusLabel_Version"
        Me.StatusLabel_Version.Size = New System.Drawing.Size(60, 17)
        '
        'PrintPreviewDialog
        '
        Me.PrintPreviewDialog.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog.Enabled = True
        Me.PrintPreviewDialog.Name = "PrintPreviewDialog"
        Me.PrintPreviewDialog.Visible = False
        '
        'Hauptform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 729)
        Me.Controls.Add(Me.Panel_Menu)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "Hauptform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Valrivan Konfigurator"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.Panel_Menu.ResumeLayout(False)
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuItem_Datei As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem_Diagnose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem_Pfade As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem_Drucken As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem_Benutzerwechsel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem_Beenden As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem_Druck_AutomatenDefinition As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem_Druck_Direkttastatur As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem_Druck_Zehnertastatur As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem_Druck_Touchscreen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem_Druck_Systemparameter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem_Druck_ProduktionsUnterlagen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem_Druck_Heizparameter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem_Druck_Becherwerk As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem_Druck_Mahlwerk As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem_Druck_Dosierungen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel_Menu As System.Windows.Forms.Panel
    Friend WithEvents Button_Konfiguration As System.Windows.Forms.Button
    Friend WithEvents Button_Archive As System.Windows.Forms.Button
    Friend WithEvents MenuButton1 As System.Windows.Forms.Button
    Friend WithEvents MenuButton2 As System.Windows.Forms.Button
    Friend WithEvents MenuButton3 As System.Windows.Forms.Button
    Friend WithEvents MenuButton4 As System.Windows.Forms.Button
    Friend WithEvents MenuButton5 As System.Windows.Forms.Button
    Friend WithEvents MenuButton6 As System.Windows.Forms.Button
    Friend WithEvents MenuButton7 As System.Windows.Forms.Button
    Friend WithEvents MenuButton8 As System.Windows.Forms.Button
    Friend WithEvents Button_German As System.Windows.Forms.Button
    Friend WithEvents Button_French As System.Windows.Forms.Button
    Friend WithEvents Button_English As System.Windows.Forms.Button
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusLabel_AktuellGeladeneKonfiguration As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusLabel_Konf As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusLabel_Standort As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusLabel_Beschr As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusLabel_Date As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusLabel_Time As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusLabel_Version As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PrintPreviewDialog As System.Windows.Forms.PrintPreviewDialog
End Class
