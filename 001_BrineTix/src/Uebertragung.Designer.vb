<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Uebertragung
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Tab_Uebertragung = New System.Windows.Forms.TabPage()
        Me.GroupBoxDateTime = New System.Windows.Forms.GroupBox()
        Me.ButtonSetPcTime = New System.Windows.Forms.Button()
        Me.DateTimePickerAutomat = New System.Windows.Forms.DateTimePicker()
        Me.ButtonSetDateAndTime = New System.Windows.Forms.Button()
        Me.LabelDate = New System.Windows.Forms.Label()
        Me.GroupBox_sw_downgrade = New System.Windows.Forms.GroupBox()
        Me.Label_sw_downgrade = New System.Windows.Forms.Label()
        Me.Label_Software3 = New System.Windows.Forms.Label()
        Me.Button_SWDowngrade = New System.Windows.Forms.Button()
        Me.GroupBox_Control = New System.Windows.Forms.GroupBox()
        Me.Button_Reset_Umsatz_Total = New System.Windows.Forms.Button()
        Me.Label_Umsatz_Total = New System.Windows.Forms.Label()
        Me.Label_Umsatz_Periode = New System.Windows.Forms.Label()
        Me.Button_Reset_Umsatz_Periode = New System.Windows.Forms.Button()
        Me.GroupBox_USBUpdate = New System.Windows.Forms.GroupBox()
        Me.ProgressBar_USBUpdate = New System.Windows.Forms.ProgressBar()
        Me.Picture_Help = New System.Windows.Forms.PictureBox()
        Me.Label_Software2 = New System.Windows.Forms.Label()
        Me.Label_Konfiguration2 = New System.Windows.Forms.Label()
        Me.Label_SwUSBUpdate = New System.Windows.Forms.Label()
        Me.Label_KonfUSBUpdate = New System.Windows.Forms.Label()
        Me.Button_Speichern = New System.Windows.Forms.Button()
        Me.GroupBox_KonfigurationEmpfangen = New System.Windows.Forms.GroupBox()
        Me.Label_Konfiguration4 = New System.Windows.Forms.Label()
        Me.Label_KonfEmpfangen = New System.Windows.Forms.Label()
        Me.Button_Empfangen = New System.Windows.Forms.Button()
        Me.GroupBox_SWUpdate = New System.Windows.Forms.GroupBox()
        Me.Button_KonfUpdate = New System.Windows.Forms.Button()
        Me.Label_swLANUpdate = New System.Windows.Forms.Label()
        Me.Label_KonfSenden = New System.Windows.Forms.Label()
        Me.Label_Konfiguration3 = New System.Windows.Forms.Label()
        Me.ComboBox_SWUpdate = New System.Windows.Forms.ComboBox()
        Me.Button_SWUpdate = New System.Windows.Forms.Button()
        Me.Label_Software = New System.Windows.Forms.Label()
        Me.GroupBox_Verbindung = New System.Windows.Forms.GroupBox()
        Me.Label_StandortString = New System.Windows.Forms.Label()
        Me.Label_KonfString = New System.Windows.Forms.Label()
        Me.Label_Standort = New System.Windows.Forms.Label()
        Me.Label_SWString = New System.Windows.Forms.Label()
        Me.Label_SoftwareVersion = New System.Windows.Forms.Label()
        Me.PictureBox_Connect = New System.Windows.Forms.PictureBox()
        Me.Label_Konfiguration = New System.Windows.Forms.Label()
        Me.Timer_FTPPoll = New System.Windows.Forms.Timer(Me.components)
        Me.FolderBrowserDialog_USBSWUpdate = New System.Windows.Forms.FolderBrowserDialog()
        Me.TDatabaseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_BrauG3 = New BrineTix.DataSet_BrauG3()
        Me.T_DatabaseTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter()
        Me.DataSet_Konfigurator = New BrineTix.DataSet_Konfigurator()
        Me.TArchivKonfigurationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_Archiv_KonfigurationTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_Archiv_KonfigurationTableAdapter()
        Me.TabControl1.SuspendLayout()
        Me.Tab_Uebertragung.SuspendLayout()
        Me.GroupBoxDateTime.SuspendLayout()
        Me.GroupBox_sw_downgrade.SuspendLayout()
        Me.GroupBox_Control.SuspendLayout()
        Me.GroupBox_USBUpdate.SuspendLayout()
        CType(Me.Picture_Help, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_KonfigurationEmpfangen.SuspendLayout()
        Me.GroupBox_SWUpdate.SuspendLayout()
        Me.GroupBox_Verbindung.SuspendLayout()
        CType(Me.PictureBox_Connect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TDatabaseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_BrauG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Konfigurator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TArchivKonfigurationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.Tab_Uebertragung)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(936, 654)
        Me.TabControl1.TabIndex = 20
        Me.TabControl1.TabStop = False
        '
        'Tab_Uebertragung
        '
        Me.Tab_Uebertragung.AutoScroll = True
        Me.Tab_Uebertragung.Controls.Add(Me.GroupBoxDateTime)
        Me.Tab_Uebertragung.Controls.Add(Me.GroupBox_sw_downgrade)
        Me.Tab_Uebertragung.Controls.Add(Me.GroupBox_Control)
        Me.Tab_Uebertragung.Controls.Add(Me.GroupBox_USBUpdate)
        Me.Tab_Uebertragung.Controls.Add(Me.GroupBox_KonfigurationEmpfangen)
        Me.Tab_Uebertragung.Controls.Add(Me.GroupBox_SWUpdate)
        Me.Tab_Uebertragung.Controls.Add(Me.GroupBox_Verbindung)
        Me.Tab_Uebertragung.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Uebertragung.Location = New System.Drawing.Point(4, 24)
        Me.Tab_Uebertragung.Margin = New System.Windows.Forms.Padding(0)
        Me.Tab_Uebertragung.Name = "Tab_Uebertragung"
        Me.Tab_Uebertragung.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Uebertragung.Size = New System.Drawing.Size(928, 626)
        Me.Tab_Uebertragung.TabIndex = 0
        Me.Tab_Uebertragung.Text = "Übertragung"
        Me.Tab_Uebertragung.UseVisualStyleBackColor = True
        '
        'GroupBoxDateTime
        '
        Me.GroupBoxDateTime.Controls.Add(Me.ButtonSetPcTime)
        Me.GroupBoxDateTime.Controls.Add(Me.DateTimePickerAutomat)
        Me.GroupBoxDateTime.Controls.Add(Me.ButtonSetDateAndTime)
        Me.GroupBoxDateTime.Controls.Add(Me.LabelDate)
        Me.GroupBoxDateTime.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.GroupBoxDateTime.Location = New System.Drawing.Point(3, 522)
        Me.GroupBoxDateTime.Name = "GroupBoxDateTime"
        Me.GroupBoxDateTime.Size = New System.Drawing.Size(457, 98)
        Me.GroupBoxDateTime.TabIndex = 32
        Me.GroupBoxDateTime.TabStop = False
        Me.GroupBoxDateTime.Text = "Zeiteinstellung"
        '
        'ButtonSetPcTime
        '
        Me.ButtonSetPcTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.ButtonSetPcTime.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSetPcTime.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ButtonSetPcTime.ForeColor = System.Drawing.Color.White
        Me.ButtonSetPcTime.Location = New System.Drawing.Point(299, 25)
        Me.ButtonSetPcTime.Name = "ButtonSetPcTime"
        Me.ButtonSetPcTime.Size = New System.Drawing.Size(141, 26)
        Me.ButtonSetPcTime.TabIndex = 58
        Me.ButtonSetPcTime.Text = "PC Zeit übernehmen"
        Me.ButtonSetPcTime.UseVisualStyleBackColor = False
        '
        'DateTimePickerAutomat
        '
        Me.DateTimePickerAutomat.CustomFormat = "dd.MM.yyyy HH:mm"
        Me.DateTimePickerAutomat.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePickerAutomat.Location = New System.Drawing.Point(140, 29)
        Me.DateTimePickerAutomat.Name = "DateTimePickerAutomat"
        Me.DateTimePickerAutomat.Size = New System.Drawing.Size(129, 21)
        Me.DateTimePickerAutomat.TabIndex = 57
        '
        'ButtonSetDateAndTime
        '
        Me.ButtonSetDateAndTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.ButtonSetDateAndTime.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSetDateAndTime.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ButtonSetDateAndTime.ForeColor = System.Drawing.Color.White
        Me.ButtonSetDateAndTime.Location = New System.Drawing.Point(299, 56)
        Me.ButtonSetDateAndTime.Name = "ButtonSetDateAndTime"
        Me.ButtonSetDateAndTime.Size = New System.Drawing.Size(141, 26)
        Me.ButtonSetDateAndTime.TabIndex = 48
        Me.ButtonSetDateAndTime.Text = "Senden"
        Me.ButtonSetDateAndTime.UseVisualStyleBackColor = False
        '
        'LabelDate
        '
        Me.LabelDate.AutoSize = True
        Me.LabelDate.Location = New System.Drawing.Point(21, 32)
        Me.LabelDate.Name = "LabelDate"
        Me.LabelDate.Size = New System.Drawing.Size(112, 15)
        Me.LabelDate.TabIndex = 46
        Me.LabelDate.Text = "Datum und Uhrzeit:"
        '
        'GroupBox_sw_downgrade
        '
        Me.GroupBox_sw_downgrade.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_sw_downgrade.Controls.Add(Me.Label_sw_downgrade)
        Me.GroupBox_sw_downgrade.Controls.Add(Me.Label_Software3)
        Me.GroupBox_sw_downgrade.Controls.Add(Me.Button_SWDowngrade)
        Me.GroupBox_sw_downgrade.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.GroupBox_sw_downgrade.Location = New System.Drawing.Point(3, 230)
        Me.GroupBox_sw_downgrade.Name = "GroupBox_sw_downgrade"
        Me.GroupBox_sw_downgrade.Size = New System.Drawing.Size(919, 65)
        Me.GroupBox_sw_downgrade.TabIndex = 31
        Me.GroupBox_sw_downgrade.TabStop = False
        Me.GroupBox_sw_downgrade.Text = "Software Downgrade"
        '
        'Label_sw_downgrade
        '
        Me.Label_sw_downgrade.AutoSize = True
        Me.Label_sw_downgrade.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_sw_downgrade.Location = New System.Drawing.Point(127, 31)
        Me.Label_sw_downgrade.Name = "Label_sw_downgrade"
        Me.Label_sw_downgrade.Size = New System.Drawing.Size(11, 15)
        Me.Label_sw_downgrade.TabIndex = 48
        Me.Label_sw_downgrade.Text = "-"
        '
        'Label_Software3
        '
        Me.Label_Software3.AutoSize = True
        Me.Label_Software3.Location = New System.Drawing.Point(21, 32)
        Me.Label_Software3.Name = "Label_Software3"
        Me.Label_Software3.Size = New System.Drawing.Size(58, 15)
        Me.Label_Software3.TabIndex = 47
        Me.Label_Software3.Text = "Software:"
        '
        'Button_SWDowngrade
        '
        Me.Button_SWDowngrade.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_SWDowngrade.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SWDowngrade.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_SWDowngrade.ForeColor = System.Drawing.Color.White
        Me.Button_SWDowngrade.Location = New System.Drawing.Point(759, 25)
        Me.Button_SWDowngrade.Name = "Button_SWDowngrade"
        Me.Button_SWDowngrade.Size = New System.Drawing.Size(141, 26)
        Me.Button_SWDowngrade.TabIndex = 30
        Me.Button_SWDowngrade.Text = "Senden"
        Me.Button_SWDowngrade.UseVisualStyleBackColor = False
        '
        'GroupBox_Control
        '
        Me.GroupBox_Control.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Control.Controls.Add(Me.Button_Reset_Umsatz_Total)
        Me.GroupBox_Control.Controls.Add(Me.Label_Umsatz_Total)
        Me.GroupBox_Control.Controls.Add(Me.Label_Umsatz_Periode)
        Me.GroupBox_Control.Controls.Add(Me.Button_Reset_Umsatz_Periode)
        Me.GroupBox_Control.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.GroupBox_Control.Location = New System.Drawing.Point(466, 522)
        Me.GroupBox_Control.Name = "GroupBox_Control"
        Me.GroupBox_Control.Size = New System.Drawing.Size(456, 98)
        Me.GroupBox_Control.TabIndex = 30
        Me.GroupBox_Control.TabStop = False
        Me.GroupBox_Control.Text = "Controlling"
        '
        'Button_Reset_Umsatz_Total
        '
        Me.Button_Reset_Umsatz_Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Reset_Umsatz_Total.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Reset_Umsatz_Total.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Reset_Umsatz_Total.ForeColor = System.Drawing.Color.White
        Me.Button_Reset_Umsatz_Total.Location = New System.Drawing.Point(296, 55)
        Me.Button_Reset_Umsatz_Total.Name = "Button_Reset_Umsatz_Total"
        Me.Button_Reset_Umsatz_Total.Size = New System.Drawing.Size(141, 26)
        Me.Button_Reset_Umsatz_Total.TabIndex = 48
        Me.Button_Reset_Umsatz_Total.Text = "Reset"
        Me.Button_Reset_Umsatz_Total.UseVisualStyleBackColor = False
        '
        'Label_Umsatz_Total
        '
        Me.Label_Umsatz_Total.AutoSize = True
        Me.Label_Umsatz_Total.Location = New System.Drawing.Point(21, 63)
        Me.Label_Umsatz_Total.Name = "Label_Umsatz_Total"
        Me.Label_Umsatz_Total.Size = New System.Drawing.Size(81, 15)
        Me.Label_Umsatz_Total.TabIndex = 47
        Me.Label_Umsatz_Total.Text = "Umsatz Total:"
        '
        'Label_Umsatz_Periode
        '
        Me.Label_Umsatz_Periode.AutoSize = True
        Me.Label_Umsatz_Periode.Location = New System.Drawing.Point(21, 32)
        Me.Label_Umsatz_Periode.Name = "Label_Umsatz_Periode"
        Me.Label_Umsatz_Periode.Size = New System.Drawing.Size(98, 15)
        Me.Label_Umsatz_Periode.TabIndex = 46
        Me.Label_Umsatz_Periode.Text = "Umsatz Periode:"
        '
        'Button_Reset_Umsatz_Periode
        '
        Me.Button_Reset_Umsatz_Periode.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Reset_Umsatz_Periode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Reset_Umsatz_Periode.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Reset_Umsatz_Periode.ForeColor = System.Drawing.Color.White
        Me.Button_Reset_Umsatz_Periode.Location = New System.Drawing.Point(296, 24)
        Me.Button_Reset_Umsatz_Periode.Name = "Button_Reset_Umsatz_Periode"
        Me.Button_Reset_Umsatz_Periode.Size = New System.Drawing.Size(141, 26)
        Me.Button_Reset_Umsatz_Periode.TabIndex = 30
        Me.Button_Reset_Umsatz_Periode.Text = "Reset"
        Me.Button_Reset_Umsatz_Periode.UseVisualStyleBackColor = False
        '
        'GroupBox_USBUpdate
        '
        Me.GroupBox_USBUpdate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_USBUpdate.Controls.Add(Me.ProgressBar_USBUpdate)
        Me.GroupBox_USBUpdate.Controls.Add(Me.Picture_Help)
        Me.GroupBox_USBUpdate.Controls.Add(Me.Label_Software2)
        Me.GroupBox_USBUpdate.Controls.Add(Me.Label_Konfiguration2)
        Me.GroupBox_USBUpdate.Controls.Add(Me.Label_SwUSBUpdate)
        Me.GroupBox_USBUpdate.Controls.Add(Me.Label_KonfUSBUpdate)
        Me.GroupBox_USBUpdate.Controls.Add(Me.Button_Speichern)
        Me.GroupBox_USBUpdate.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.GroupBox_USBUpdate.Location = New System.Drawing.Point(3, 397)
        Me.GroupBox_USBUpdate.Name = "GroupBox_USBUpdate"
        Me.GroupBox_USBUpdate.Size = New System.Drawing.Size(919, 119)
        Me.GroupBox_USBUpdate.TabIndex = 29
        Me.GroupBox_USBUpdate.TabStop = False
        Me.GroupBox_USBUpdate.Text = "USB Update Paket erstellen"
        '
        'ProgressBar_USBUpdate
        '
        Me.ProgressBar_USBUpdate.ForeColor = System.Drawing.Color.Green
        Me.ProgressBar_USBUpdate.Location = New System.Drawing.Point(759, 59)
        Me.ProgressBar_USBUpdate.Name = "ProgressBar_USBUpdate"
        Me.ProgressBar_USBUpdate.Size = New System.Drawing.Size(141, 17)
        Me.ProgressBar_USBUpdate.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar_USBUpdate.TabIndex = 101
        '
        'Picture_Help
        '
        Me.Picture_Help.BackgroundImage = My.Resources.Resources.Fragezeichen_30px
        Me.Picture_Help.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Picture_Help.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Picture_Help.Location = New System.Drawing.Point(723, 25)
        Me.Picture_Help.Name = "Picture_Help"
        Me.Picture_Help.Size = New System.Drawing.Size(30, 30)
        Me.Picture_Help.TabIndex = 84
        Me.Picture_Help.TabStop = False
        '
        'Label_Software2
        '
        Me.Label_Software2.AutoSize = True
        Me.Label_Software2.Location = New System.Drawing.Point(21, 34)
        Me.Label_Software2.Name = "Label_Software2"
        Me.Label_Software2.Size = New System.Drawing.Size(58, 15)
        Me.Label_Software2.TabIndex = 45
        Me.Label_Software2.Text = "Software:"
        '
        'Label_Konfiguration2
        '
        Me.Label_Konfiguration2.AutoSize = True
        Me.Label_Konfiguration2.Location = New System.Drawing.Point(21, 59)
        Me.Label_Konfiguration2.Name = "Label_Konfiguration2"
        Me.Label_Konfiguration2.Size = New System.Drawing.Size(83, 15)
        Me.Label_Konfiguration2.TabIndex = 44
        Me.Label_Konfiguration2.Text = "Konfiguration:"
        '
        'Label_SwUSBUpdate
        '
        Me.Label_SwUSBUpdate.AutoSize = True
        Me.Label_SwUSBUpdate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SwUSBUpdate.Location = New System.Drawing.Point(127, 34)
        Me.Label_SwUSBUpdate.Name = "Label_SwUSBUpdate"
        Me.Label_SwUSBUpdate.Size = New System.Drawing.Size(63, 15)
        Me.Label_SwUSBUpdate.TabIndex = 43
        Me.Label_SwUSBUpdate.Text = "B4_xx.bin"
        '
        'Label_KonfUSBUpdate
        '
        Me.Label_KonfUSBUpdate.AutoSize = True
        Me.Label_KonfUSBUpdate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_KonfUSBUpdate.Location = New System.Drawing.Point(21, 85)
        Me.Label_KonfUSBUpdate.Name = "Label_KonfUSBUpdate"
        Me.Label_KonfUSBUpdate.Size = New System.Drawing.Size(58, 15)
        Me.Label_KonfUSBUpdate.TabIndex = 34
        Me.Label_KonfUSBUpdate.Text = "BRxxxxx"
        '
        'Button_Speichern
        '
        Me.Button_Speichern.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Speichern.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Speichern.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Speichern.ForeColor = System.Drawing.Color.White
        Me.Button_Speichern.Location = New System.Drawing.Point(759, 27)
        Me.Button_Speichern.Name = "Button_Speichern"
        Me.Button_Speichern.Size = New System.Drawing.Size(141, 26)
        Me.Button_Speichern.TabIndex = 30
        Me.Button_Speichern.Text = "Speichern"
        Me.Button_Speichern.UseVisualStyleBackColor = False
        '
        'GroupBox_KonfigurationEmpfangen
        '
        Me.GroupBox_KonfigurationEmpfangen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_KonfigurationEmpfangen.Controls.Add(Me.Label_Konfiguration4)
        Me.GroupBox_KonfigurationEmpfangen.Controls.Add(Me.Label_KonfEmpfangen)
        Me.GroupBox_KonfigurationEmpfangen.Controls.Add(Me.Button_Empfangen)
        Me.GroupBox_KonfigurationEmpfangen.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.GroupBox_KonfigurationEmpfangen.Location = New System.Drawing.Point(3, 301)
        Me.GroupBox_KonfigurationEmpfangen.Name = "GroupBox_KonfigurationEmpfangen"
        Me.GroupBox_KonfigurationEmpfangen.Size = New System.Drawing.Size(919, 90)
        Me.GroupBox_KonfigurationEmpfangen.TabIndex = 28
        Me.GroupBox_KonfigurationEmpfangen.TabStop = False
        Me.GroupBox_KonfigurationEmpfangen.Text = "Konfiguration empfangen"
        '
        'Label_Konfiguration4
        '
        Me.Label_Konfiguration4.AutoSize = True
        Me.Label_Konfiguration4.Location = New System.Drawing.Point(21, 32)
        Me.Label_Konfiguration4.Name = "Label_Konfiguration4"
        Me.Label_Konfiguration4.Size = New System.Drawing.Size(83, 15)
        Me.Label_Konfiguration4.TabIndex = 46
        Me.Label_Konfiguration4.Text = "Konfiguration:"
        '
        'Label_KonfEmpfangen
        '
        Me.Label_KonfEmpfangen.AutoSize = True
        Me.Label_KonfEmpfangen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_KonfEmpfangen.Location = New System.Drawing.Point(21, 58)
        Me.Label_KonfEmpfangen.Name = "Label_KonfEmpfangen"
        Me.Label_KonfEmpfangen.Size = New System.Drawing.Size(58, 15)
        Me.Label_KonfEmpfangen.TabIndex = 34
        Me.Label_KonfEmpfangen.Text = "BRxxxxx"
        '
        'Button_Empfangen
        '
        Me.Button_Empfangen.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Empfangen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Empfangen.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Empfangen.ForeColor = System.Drawing.Color.White
        Me.Button_Empfangen.Location = New System.Drawing.Point(759, 25)
        Me.Button_Empfangen.Name = "Button_Empfangen"
        Me.Button_Empfangen.Size = New System.Drawing.Size(141, 26)
        Me.Button_Empfangen.TabIndex = 30
        Me.Button_Empfangen.Text = "Empfangen"
        Me.Button_Empfangen.UseVisualStyleBackColor = False
        '
        'GroupBox_SWUpdate
        '
        Me.GroupBox_SWUpdate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_SWUpdate.Controls.Add(Me.Button_KonfUpdate)
        Me.GroupBox_SWUpdate.Controls.Add(Me.Label_swLANUpdate)
        Me.GroupBox_SWUpdate.Controls.Add(Me.Label_KonfSenden)
        Me.GroupBox_SWUpdate.Controls.Add(Me.Label_Konfiguration3)
        Me.GroupBox_SWUpdate.Controls.Add(Me.ComboBox_SWUpdate)
        Me.GroupBox_SWUpdate.Controls.Add(Me.Button_SWUpdate)
        Me.GroupBox_SWUpdate.Controls.Add(Me.Label_Software)
        Me.GroupBox_SWUpdate.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.GroupBox_SWUpdate.Location = New System.Drawing.Point(3, 114)
        Me.GroupBox_SWUpdate.Name = "GroupBox_SWUpdate"
        Me.GroupBox_SWUpdate.Size = New System.Drawing.Size(919, 112)
        Me.GroupBox_SWUpdate.TabIndex = 2
        Me.GroupBox_SWUpdate.TabStop = False
        Me.GroupBox_SWUpdate.Text = "Software Update"
        '
        'Button_KonfUpdate
        '
        Me.Button_KonfUpdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_KonfUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_KonfUpdate.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_KonfUpdate.ForeColor = System.Drawing.Color.White
        Me.Button_KonfUpdate.Location = New System.Drawing.Point(759, 55)
        Me.Button_KonfUpdate.Name = "Button_KonfUpdate"
        Me.Button_KonfUpdate.Size = New System.Drawing.Size(141, 26)
        Me.Button_KonfUpdate.TabIndex = 47
        Me.Button_KonfUpdate.Text = "Senden"
        Me.Button_KonfUpdate.UseVisualStyleBackColor = False
        '
        'Label_swLANUpdate
        '
        Me.Label_swLANUpdate.AutoSize = True
        Me.Label_swLANUpdate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_swLANUpdate.Location = New System.Drawing.Point(127, 29)
        Me.Label_swLANUpdate.Name = "Label_swLANUpdate"
        Me.Label_swLANUpdate.Size = New System.Drawing.Size(11, 15)
        Me.Label_swLANUpdate.TabIndex = 46
        Me.Label_swLANUpdate.Text = "-"
        '
        'Label_KonfSenden
        '
        Me.Label_KonfSenden.AutoSize = True
        Me.Label_KonfSenden.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_KonfSenden.Location = New System.Drawing.Point(21, 80)
        Me.Label_KonfSenden.Name = "Label_KonfSenden"
        Me.Label_KonfSenden.Size = New System.Drawing.Size(58, 15)
        Me.Label_KonfSenden.TabIndex = 32
        Me.Label_KonfSenden.Text = "BRxxxxx"
        '
        'Label_Konfiguration3
        '
        Me.Label_Konfiguration3.AutoSize = True
        Me.Label_Konfiguration3.Location = New System.Drawing.Point(21, 55)
        Me.Label_Konfiguration3.Name = "Label_Konfiguration3"
        Me.Label_Konfiguration3.Size = New System.Drawing.Size(83, 15)
        Me.Label_Konfiguration3.TabIndex = 45
        Me.Label_Konfiguration3.Text = "Konfiguration:"
        '
        'ComboBox_SWUpdate
        '
        Me.ComboBox_SWUpdate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_SWUpdate.FormattingEnabled = True
        Me.ComboBox_SWUpdate.Location = New System.Drawing.Point(130, 26)
        Me.ComboBox_SWUpdate.Name = "ComboBox_SWUpdate"
        Me.ComboBox_SWUpdate.Size = New System.Drawing.Size(105, 23)
        Me.ComboBox_SWUpdate.TabIndex = 43
        '
        'Button_SWUpdate
        '
        Me.Button_SWUpdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_SWUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SWUpdate.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_SWUpdate.ForeColor = System.Drawing.Color.White
        Me.Button_SWUpdate.Location = New System.Drawing.Point(759, 23)
        Me.Button_SWUpdate.Name = "Button_SWUpdate"
        Me.Button_SWUpdate.Size = New System.Drawing.Size(141, 26)
        Me.Button_SWUpdate.TabIndex = 28
        Me.Button_SWUpdate.Text = "Senden"
        Me.Button_SWUpdate.UseVisualStyleBackColor = False
        '
        'Label_Software
        '
        Me.Label_Software.AutoSize = True
        Me.Label_Software.Location = New System.Drawing.Point(21, 30)
        Me.Label_Software.Name = "Label_Software"
        Me.Label_Software.Size = New System.Drawing.Size(58, 15)
        Me.Label_Software.TabIndex = 22
        Me.Label_Software.Text = "Software:"
        '
        'GroupBox_Verbindung
        '
        Me.GroupBox_Verbindung.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Verbindung.Controls.Add(Me.Label_StandortString)
        Me.GroupBox_Verbindung.Controls.Add(Me.Label_KonfString)
        Me.GroupBox_Verbindung.Controls.Add(Me.Label_Standort)
        Me.GroupBox_Verbindung.Controls.Add(Me.Label_SWString)
        Me.GroupBox_Verbindung.Controls.Add(Me.Label_SoftwareVersion)
        Me.GroupBox_Verbindung.Controls.Add(Me.PictureBox_Connect)
        Me.GroupBox_Verbindung.Controls.Add(Me.Label_Konfiguration)
        Me.GroupBox_Verbindung.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.GroupBox_Verbindung.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox_Verbindung.Name = "GroupBox_Verbindung"
        Me.GroupBox_Verbindung.Size = New System.Drawing.Size(919, 102)
        Me.GroupBox_Verbindung.TabIndex = 1
        Me.GroupBox_Verbindung.TabStop = False
        Me.GroupBox_Verbindung.Text = "Verbindung"
        '
        'Label_StandortString
        '
        Me.Label_StandortString.AutoSize = True
        Me.Label_StandortString.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_StandortString.Location = New System.Drawing.Point(255, 74)
        Me.Label_StandortString.Name = "Label_StandortString"
        Me.Label_StandortString.Size = New System.Drawing.Size(147, 15)
        Me.Label_StandortString.TabIndex = 26
        Me.Label_StandortString.Text = "12345678901234567890"
        '
        'Label_KonfString
        '
        Me.Label_KonfString.AutoSize = True
        Me.Label_KonfString.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_KonfString.Location = New System.Drawing.Point(255, 51)
        Me.Label_KonfString.Name = "Label_KonfString"
        Me.Label_KonfString.Size = New System.Drawing.Size(58, 15)
        Me.Label_KonfString.TabIndex = 24
        Me.Label_KonfString.Text = "BRxxxxx"
        '
        'Label_Standort
        '
        Me.Label_Standort.AutoSize = True
        Me.Label_Standort.Location = New System.Drawing.Point(116, 74)
        Me.Label_Standort.Name = "Label_Standort"
        Me.Label_Standort.Size = New System.Drawing.Size(56, 15)
        Me.Label_Standort.TabIndex = 25
        Me.Label_Standort.Text = "Standort:"
        '
        'Label_SWString
        '
        Me.Label_SWString.AutoSize = True
        Me.Label_SWString.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SWString.Location = New System.Drawing.Point(255, 28)
        Me.Label_SWString.Name = "Label_SWString"
        Me.Label_SWString.Size = New System.Drawing.Size(39, 15)
        Me.Label_SWString.TabIndex = 23
        Me.Label_SWString.Text = "Bx.xx"
        '
        'Label_SoftwareVersion
        '
        Me.Label_SoftwareVersion.AutoSize = True
        Me.Label_SoftwareVersion.Location = New System.Drawing.Point(116, 29)
        Me.Label_SoftwareVersion.Name = "Label_SoftwareVersion"
        Me.Label_SoftwareVersion.Size = New System.Drawing.Size(102, 15)
        Me.Label_SoftwareVersion.TabIndex = 22
        Me.Label_SoftwareVersion.Text = "Software Version:"
        '
        'PictureBox_Connect
        '
        Me.PictureBox_Connect.Location = New System.Drawing.Point(24, 27)
        Me.PictureBox_Connect.Name = "PictureBox_Connect"
        Me.PictureBox_Connect.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox_Connect.TabIndex = 0
        Me.PictureBox_Connect.TabStop = False
        '
        'Label_Konfiguration
        '
        Me.Label_Konfiguration.AutoSize = True
        Me.Label_Konfiguration.Location = New System.Drawing.Point(116, 51)
        Me.Label_Konfiguration.Name = "Label_Konfiguration"
        Me.Label_Konfiguration.Size = New System.Drawing.Size(83, 15)
        Me.Label_Konfiguration.TabIndex = 21
        Me.Label_Konfiguration.Text = "Konfiguration:"
        '
        'Timer_FTPPoll
        '
        Me.Timer_FTPPoll.Enabled = True
        Me.Timer_FTPPoll.Interval = 1000
        '
        'TDatabaseBindingSource
        '
        Me.TDatabaseBindingSource.DataMember = "T_Database"
        Me.TDatabaseBindingSource.DataSource = Me.DataSet_BrauG3
        '
        'DataSet_BrauG3
        '
        Me.DataSet_BrauG3.DataSetName = "DataSet_BrauG3"
        Me.DataSet_BrauG3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T_DatabaseTableAdapter
        '
        Me.T_DatabaseTableAdapter.ClearBeforeFill = True
        '
        'DataSet_Konfigurator
        '
        Me.DataSet_Konfigurator.DataSetName = "DataSet_Konfigurator"
        Me.DataSet_Konfigurator.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TArchivKonfigurationBindingSource
        '
        Me.TArchivKonfigurationBindingSource.DataMember = "T_Archiv_Konfiguration"
        Me.TArchivKonfigurationBindingSource.DataSource = Me.DataSet_Konfigurator
        '
        'T_Archiv_KonfigurationTableAdapter
        '
        Me.T_Archiv_KonfigurationTableAdapter.ClearBeforeFill = True
        '
        'Uebertragung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMinSize = New System.Drawing.Size(936, 654)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Uebertragung"
        Me.Size = New System.Drawing.Size(936, 654)
        Me.TabControl1.ResumeLayout(False)
        Me.Tab_Uebertragung.ResumeLayout(False)
        Me.GroupBoxDateTime.ResumeLayout(False)
        Me.GroupBoxDateTime.PerformLayout()
        Me.GroupBox_sw_downgrade.ResumeLayout(False)
        Me.GroupBox_sw_downgrade.PerformLayout()
        Me.GroupBox_Control.ResumeLayout(False)
        Me.GroupBox_Control.PerformLayout()
        Me.GroupBox_USBUpdate.ResumeLayout(False)
        Me.GroupBox_USBUpdate.PerformLayout()
        CType(Me.Picture_Help, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_KonfigurationEmpfangen.ResumeLayout(False)
        Me.GroupBox_KonfigurationEmpfangen.PerformLayout()
        Me.GroupBox_SWUpdate.ResumeLayout(False)
        Me.GroupBox_SWUpdate.PerformLayout()
        Me.GroupBox_Verbindung.ResumeLayout(False)
        Me.GroupBox_Verbindung.PerformLayout()
        CType(Me.PictureBox_Connect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDatabaseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_BrauG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Konfigurator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TArchivKonfigurationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_Uebertragung As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox_Verbindung As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox_Connect As System.Windows.Forms.PictureBox
    Friend WithEvents Label_SoftwareVersion As System.Windows.Forms.Label
    Friend WithEvents Label_Konfiguration As System.Windows.Forms.Label
    Friend WithEvents Label_KonfString As System.Windows.Forms.Label
    Friend WithEvents Label_SWString As System.Windows.Forms.Label
    Friend WithEvents Label_StandortString As System.Windows.Forms.Label
    Friend WithEvents Label_Standort As System.Windows.Forms.Label
    Friend WithEvents GroupBox_SWUpdate As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Software As System.Windows.Forms.Label
    Friend WithEvents Button_SWUpdate As System.Windows.Forms.Button
    Friend WithEvents Button_Empfangen As System.Windows.Forms.Button
    Friend WithEvents Timer_FTPPoll As System.Windows.Forms.Timer
    Friend WithEvents Label_KonfSenden As System.Windows.Forms.Label
    Friend WithEvents TDatabaseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_BrauG3 As BrineTix.DataSet_BrauG3
    Friend WithEvents T_DatabaseTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter
    Friend WithEvents Label_KonfEmpfangen As System.Windows.Forms.Label
    Friend WithEvents GroupBox_KonfigurationEmpfangen As System.Windows.Forms.GroupBox
    Friend WithEvents DataSet_Konfigurator As BrineTix.DataSet_Konfigurator
    Friend WithEvents TArchivKonfigurationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_Archiv_KonfigurationTableAdapter As BrineTix.DataSet_KonfiguratorTableAdapters.T_Archiv_KonfigurationTableAdapter
    Friend WithEvents GroupBox_USBUpdate As System.Windows.Forms.GroupBox
    Friend WithEvents Button_Speichern As System.Windows.Forms.Button
    Friend WithEvents ComboBox_SWUpdate As System.Windows.Forms.ComboBox
    Friend WithEvents FolderBrowserDialog_USBSWUpdate As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Label_KonfUSBUpdate As System.Windows.Forms.Label
    Friend WithEvents Label_Software2 As System.Windows.Forms.Label
    Friend WithEvents Label_Konfiguration2 As System.Windows.Forms.Label
    Friend WithEvents Label_SwUSBUpdate As System.Windows.Forms.Label
    Friend WithEvents Label_swLANUpdate As System.Windows.Forms.Label
    Friend WithEvents Label_Konfiguration3 As System.Windows.Forms.Label
    Friend WithEvents Label_Konfiguration4 As System.Windows.Forms.Label
    Friend WithEvents Button_KonfUpdate As System.Windows.Forms.Button
    Friend WithEvents GroupBox_Control As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Umsatz_Periode As System.Windows.Forms.Label
    Friend WithEvents Button_Reset_Umsatz_Periode As System.Windows.Forms.Button
    Friend WithEvents Label_Umsatz_Total As System.Windows.Forms.Label
    Friend WithEvents Button_Reset_Umsatz_Total As System.Windows.Forms.Button
    Friend WithEvents GroupBox_sw_downgrade As System.Windows.Forms.GroupBox
    Friend WithEvents Label_sw_downgrade As System.Windows.Forms.Label
    Friend WithEvents Label_Software3 As System.Windows.Forms.Label
    Friend WithEvents Button_SWDowngrade As System.Windows.Forms.Button
    Friend WithEvents Picture_Help As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBar_USBUpdate As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBoxDateTime As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonSetDateAndTime As System.Windows.Forms.Button
    Friend WithEvents LabelDate As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerAutomat As System.Windows.Forms.DateTimePicker
    Friend WithEvents ButtonSetPcTime As System.Windows.Forms.Button

End Class
