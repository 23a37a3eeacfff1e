<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Popup_Uebertragung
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Popup_Uebertragung))
        Me.Label_StatusZeile2 = New System.Windows.Forms.Label()
        Me.Label_StatusZeile1 = New System.Windows.Forms.Label()
        Me.BackgroundWorker_Progressbar = New System.ComponentModel.BackgroundWorker()
        Me.GroupBox_Status = New System.Windows.Forms.GroupBox()
        Me.Button_OK = New System.Windows.Forms.Button()
        Me.ProgressBar4 = New System.Windows.Forms.ProgressBar()
        Me.Label_Progress4 = New System.Windows.Forms.Label()
        Me.ProgressBar3 = New System.Windows.Forms.ProgressBar()
        Me.Label_Progress3 = New System.Windows.Forms.Label()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label_Progress2 = New System.Windows.Forms.Label()
        Me.Label_Progress1 = New System.Windows.Forms.Label()
        Me.GroupBox_Status.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_StatusZeile2
        '
        Me.Label_StatusZeile2.AutoSize = True
        Me.Label_StatusZeile2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_StatusZeile2.Location = New System.Drawing.Point(17, 44)
        Me.Label_StatusZeile2.Name = "Label_StatusZeile2"
        Me.Label_StatusZeile2.Size = New System.Drawing.Size(84, 15)
        Me.Label_StatusZeile2.TabIndex = 31
        Me.Label_StatusZeile2.Text = "Status Zeile 2"
        '
        'Label_StatusZeile1
        '
        Me.Label_StatusZeile1.AutoSize = True
        Me.Label_StatusZeile1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_StatusZeile1.Location = New System.Drawing.Point(17, 26)
        Me.Label_StatusZeile1.Name = "Label_StatusZeile1"
        Me.Label_StatusZeile1.Size = New System.Drawing.Size(84, 15)
        Me.Label_StatusZeile1.TabIndex = 30
        Me.Label_StatusZeile1.Text = "Status Zeile 1"
        '
        'BackgroundWorker_Progressbar
        '
        Me.BackgroundWorker_Progressbar.WorkerReportsProgress = True
        Me.BackgroundWorker_Progressbar.WorkerSupportsCancellation = True
        '
        'GroupBox_Status
        '
        Me.GroupBox_Status.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Status.Controls.Add(Me.Label_StatusZeile2)
        Me.GroupBox_Status.Controls.Add(Me.Button_OK)
        Me.GroupBox_Status.Controls.Add(Me.Label_StatusZeile1)
        Me.GroupBox_Status.Controls.Add(Me.ProgressBar4)
        Me.GroupBox_Status.Controls.Add(Me.Label_Progress4)
        Me.GroupBox_Status.Controls.Add(Me.ProgressBar3)
        Me.GroupBox_Status.Controls.Add(Me.Label_Progress3)
        Me.GroupBox_Status.Controls.Add(Me.ProgressBar2)
        Me.GroupBox_Status.Controls.Add(Me.ProgressBar1)
        Me.GroupBox_Status.Controls.Add(Me.Label_Progress2)
        Me.GroupBox_Status.Controls.Add(Me.Label_Progress1)
        Me.GroupBox_Status.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.GroupBox_Status.Location = New System.Drawing.Point(12, 11)
        Me.GroupBox_Status.Name = "GroupBox_Status"
        Me.GroupBox_Status.Size = New System.Drawing.Size(310, 217)
        Me.GroupBox_Status.TabIndex = 32
        Me.GroupBox_Status.TabStop = False
        Me.GroupBox_Status.Text = "Status"
        '
        'Button_OK
        '
        Me.Button_OK.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_OK.Enabled = False
        Me.Button_OK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_OK.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_OK.ForeColor = System.Drawing.Color.White
        Me.Button_OK.Location = New System.Drawing.Point(86, 176)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(141, 26)
        Me.Button_OK.TabIndex = 35
        Me.Button_OK.Text = "OK"
        Me.Button_OK.UseVisualStyleBackColor = False
        '
        'ProgressBar4
        '
        Me.ProgressBar4.ForeColor = System.Drawing.Color.Green
        Me.ProgressBar4.Location = New System.Drawing.Point(203, 143)
        Me.ProgressBar4.Name = "ProgressBar4"
        Me.ProgressBar4.Size = New System.Drawing.Size(92, 17)
        Me.ProgressBar4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar4.TabIndex = 34
        '
        'Label_Progress4
        '
        Me.Label_Progress4.AutoSize = True
        Me.Label_Progress4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Progress4.Location = New System.Drawing.Point(17, 145)
        Me.Label_Progress4.Name = "Label_Progress4"
        Me.Label_Progress4.Size = New System.Drawing.Size(72, 15)
        Me.Label_Progress4.TabIndex = 33
        Me.Label_Progress4.Text = "SW Update:"
        '
        'ProgressBar3
        '
        Me.ProgressBar3.ForeColor = System.Drawing.Color.Green
        Me.ProgressBar3.Location = New System.Drawing.Point(203, 120)
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(92, 17)
        Me.ProgressBar3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar3.TabIndex = 32
        '
        'Label_Progress3
        '
        Me.Label_Progress3.AutoSize = True
        Me.Label_Progress3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Progress3.Location = New System.Drawing.Point(17, 122)
        Me.Label_Progress3.Name = "Label_Progress3"
        Me.Label_Progress3.Size = New System.Drawing.Size(77, 15)
        Me.Label_Progress3.TabIndex = 31
        Me.Label_Progress3.Text = "Sende Texte:"
        '
        'ProgressBar2
        '
        Me.ProgressBar2.ForeColor = System.Drawing.Color.Green
        Me.ProgressBar2.Location = New System.Drawing.Point(203, 97)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(92, 17)
        Me.ProgressBar2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar2.TabIndex = 30
        '
        'ProgressBar1
        '
        Me.ProgressBar1.ForeColor = System.Drawing.Color.Green
        Me.ProgressBar1.Location = New System.Drawing.Point(203, 74)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(92, 17)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 29
        '
        'Label_Progress2
        '
        Me.Label_Progress2.AutoSize = True
        Me.Label_Progress2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Progress2.Location = New System.Drawing.Point(17, 99)
        Me.Label_Progress2.Name = "Label_Progress2"
        Me.Label_Progress2.Size = New System.Drawing.Size(98, 15)
        Me.Label_Progress2.TabIndex = 27
        Me.Label_Progress2.Text = "Sende Produkte:"
        '
        'Label_Progress1
        '
        Me.Label_Progress1.AutoSize = True
        Me.Label_Progress1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Progress1.Location = New System.Drawing.Point(17, 76)
        Me.Label_Progress1.Name = "Label_Progress1"
        Me.Label_Progress1.Size = New System.Drawing.Size(107, 15)
        Me.Label_Progress1.TabIndex = 24
        Me.Label_Progress1.Text = "Sende Parameter:"
        '
        'Popup_Uebertragung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(332, 240)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox_Status)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Popup_Uebertragung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Popup_Uebertragung"
        Me.GroupBox_Status.ResumeLayout(False)
        Me.GroupBox_Status.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label_StatusZeile2 As System.Windows.Forms.Label
    Friend WithEvents Label_StatusZeile1 As System.Windows.Forms.Label
    Friend WithEvents BackgroundWorker_Progressbar As System.ComponentModel.BackgroundWorker
    Friend WithEvents GroupBox_Status As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar4 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label_Progress4 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar3 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label_Progress3 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label_Progress2 As System.Windows.Forms.Label
    Friend WithEvents Label_Progress1 As System.Windows.Forms.Label
    Friend WithEvents Button_OK As System.Windows.Forms.Button
End Class
