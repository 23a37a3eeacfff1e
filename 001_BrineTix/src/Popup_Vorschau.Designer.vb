<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Popup_Vorschau
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Popup_Vorschau))
        Me.Panel_Picture = New System.Windows.Forms.Panel()
        Me.Label_v1 = New System.Windows.Forms.Label()
        Me.Label_v2 = New System.Windows.Forms.Label()
        Me.Label_M4 = New System.Windows.Forms.Label()
        Me.Label_P7 = New System.Windows.Forms.Label()
        Me.Label_M3 = New System.Windows.Forms.Label()
        Me.Label_P1 = New System.Windows.Forms.Label()
        Me.Label_M2 = New System.Windows.Forms.Label()
        Me.Label_P6 = New System.Windows.Forms.Label()
        Me.Label_M1 = New System.Windows.Forms.Label()
        Me.Label_P2 = New System.Windows.Forms.Label()
        Me.Label_P5 = New System.Windows.Forms.Label()
        Me.Label_P3 = New System.Windows.Forms.Label()
        Me.Label_P4 = New System.Windows.Forms.Label()
        Me.Label_MotorP1 = New System.Windows.Forms.Label()
        Me.Label_SchieberFotozelle = New System.Windows.Forms.Label()
        Me.Label_Zuckerausgabe = New System.Windows.Forms.Label()
        Me.Label_Boiler = New System.Windows.Forms.Label()
        Me.GroupBox_Vorschau = New System.Windows.Forms.GroupBox()
        Me.Label_MotorP7Wert = New System.Windows.Forms.Label()
        Me.Label_MotorP6Wert = New System.Windows.Forms.Label()
        Me.Label_MotorP5Wert = New System.Windows.Forms.Label()
        Me.Label_MotorP4Wert = New System.Windows.Forms.Label()
        Me.Label_MotorP3Wert = New System.Windows.Forms.Label()
        Me.Label_MotorP2Wert = New System.Windows.Forms.Label()
        Me.Label_MotorP1Wert = New System.Windows.Forms.Label()
        Me.Label_MotorP7 = New System.Windows.Forms.Label()
        Me.Label_MotorP6 = New System.Windows.Forms.Label()
        Me.Label_MotorP5 = New System.Windows.Forms.Label()
        Me.Label_MotorP4 = New System.Windows.Forms.Label()
        Me.Label_MotorP2 = New System.Windows.Forms.Label()
        Me.Label_MotorP3 = New System.Windows.Forms.Label()
        Me.Label_SchieberZelleWert = New System.Windows.Forms.Label()
        Me.Label_ZuckerWert = New System.Windows.Forms.Label()
        Me.Label_BoilerWert = New System.Windows.Forms.Label()
        Me.Panel_Picture.SuspendLayout()
        Me.GroupBox_Vorschau.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_Picture
        '
        Me.Panel_Picture.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_Picture.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Picture.Controls.Add(Me.Label_v1)
        Me.Panel_Picture.Controls.Add(Me.Label_v2)
        Me.Panel_Picture.Controls.Add(Me.Label_M4)
        Me.Panel_Picture.Controls.Add(Me.Label_P7)
        Me.Panel_Picture.Controls.Add(Me.Label_M3)
        Me.Panel_Picture.Controls.Add(Me.Label_P1)
        Me.Panel_Picture.Controls.Add(Me.Label_M2)
        Me.Panel_Picture.Controls.Add(Me.Label_P6)
        Me.Panel_Picture.Controls.Add(Me.Label_M1)
        Me.Panel_Picture.Controls.Add(Me.Label_P2)
        Me.Panel_Picture.Controls.Add(Me.Label_P5)
        Me.Panel_Picture.Controls.Add(Me.Label_P3)
        Me.Panel_Picture.Controls.Add(Me.Label_P4)
        Me.Panel_Picture.Location = New System.Drawing.Point(408, 32)
        Me.Panel_Picture.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel_Picture.Name = "Panel_Picture"
        Me.Panel_Picture.Size = New System.Drawing.Size(371, 425)
        Me.Panel_Picture.TabIndex = 53
        '
        'Label_v1
        '
        Me.Label_v1.AutoSize = True
        Me.Label_v1.BackColor = System.Drawing.Color.White
        Me.Label_v1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_v1.Location = New System.Drawing.Point(463, 617)
        Me.Label_v1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label_v1.Name = "Label_v1"
        Me.Label_v1.Size = New System.Drawing.Size(25, 18)
        Me.Label_v1.TabIndex = 60
        Me.Label_v1.Text = "v1"
        '
        'Label_v2
        '
        Me.Label_v2.AutoSize = True
        Me.Label_v2.BackColor = System.Drawing.Color.White
        Me.Label_v2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_v2.Location = New System.Drawing.Point(508, 617)
        Me.Label_v2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label_v2.Name = "Label_v2"
        Me.Label_v2.Size = New System.Drawing.Size(25, 18)
        Me.Label_v2.TabIndex = 59
        Me.Label_v2.Text = "v2"
        '
        'Label_M4
        '
        Me.Label_M4.AutoSize = True
        Me.Label_M4.BackColor = System.Drawing.Color.White
        Me.Label_M4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_M4.Location = New System.Drawing.Point(29, 352)
        Me.Label_M4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_M4.Name = "Label_M4"
        Me.Label_M4.Size = New System.Drawing.Size(29, 16)
        Me.Label_M4.TabIndex = 56
        Me.Label_M4.Text = "M4"
        Me.Label_M4.Visible = False
        '
        'Label_P7
        '
        Me.Label_P7.AutoSize = True
        Me.Label_P7.BackColor = System.Drawing.Color.White
        Me.Label_P7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P7.Location = New System.Drawing.Point(29, 295)
        Me.Label_P7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_P7.Name = "Label_P7"
        Me.Label_P7.Size = New System.Drawing.Size(25, 16)
        Me.Label_P7.TabIndex = 58
        Me.Label_P7.Text = "P7"
        Me.Label_P7.Visible = False
        '
        'Label_M3
        '
        Me.Label_M3.AutoSize = True
        Me.Label_M3.BackColor = System.Drawing.Color.White
        Me.Label_M3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_M3.Location = New System.Drawing.Point(27, 325)
        Me.Label_M3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_M3.Name = "Label_M3"
        Me.Label_M3.Size = New System.Drawing.Size(29, 16)
        Me.Label_M3.TabIndex = 55
        Me.Label_M3.Text = "M3"
        Me.Label_M3.Visible = False
        '
        'Label_P1
        '
        Me.Label_P1.AutoSize = True
        Me.Label_P1.BackColor = System.Drawing.Color.White
        Me.Label_P1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P1.Location = New System.Drawing.Point(29, 89)
        Me.Label_P1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_P1.Name = "Label_P1"
        Me.Label_P1.Size = New System.Drawing.Size(25, 16)
        Me.Label_P1.TabIndex = 48
        Me.Label_P1.Text = "P1"
        Me.Label_P1.Visible = False
        '
        'Label_M2
        '
        Me.Label_M2.AutoSize = True
        Me.Label_M2.BackColor = System.Drawing.Color.White
        Me.Label_M2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_M2.Location = New System.Drawing.Point(73, 178)
        Me.Label_M2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_M2.Name = "Label_M2"
        Me.Label_M2.Size = New System.Drawing.Size(29, 16)
        Me.Label_M2.TabIndex = 54
        Me.Label_M2.Text = "M2"
        '
        'Label_P6
        '
        Me.Label_P6.AutoSize = True
        Me.Label_P6.BackColor = System.Drawing.Color.White
        Me.Label_P6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P6.Location = New System.Drawing.Point(29, 268)
        Me.Label_P6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_P6.Name = "Label_P6"
        Me.Label_P6.Size = New System.Drawing.Size(25, 16)
        Me.Label_P6.TabIndex = 57
        Me.Label_P6.Text = "P6"
        Me.Label_P6.Visible = False
        '
        'Label_M1
        '
        Me.Label_M1.AutoSize = True
        Me.Label_M1.BackColor = System.Drawing.Color.White
        Me.Label_M1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_M1.Location = New System.Drawing.Point(64, 134)
        Me.Label_M1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_M1.Name = "Label_M1"
        Me.Label_M1.Size = New System.Drawing.Size(29, 16)
        Me.Label_M1.TabIndex = 53
        Me.Label_M1.Text = "M1"
        '
        'Label_P2
        '
        Me.Label_P2.AutoSize = True
        Me.Label_P2.BackColor = System.Drawing.Color.White
        Me.Label_P2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P2.Location = New System.Drawing.Point(29, 117)
        Me.Label_P2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_P2.Name = "Label_P2"
        Me.Label_P2.Size = New System.Drawing.Size(25, 16)
        Me.Label_P2.TabIndex = 53
        Me.Label_P2.Text = "P2"
        Me.Label_P2.Visible = False
        '
        'Label_P5
        '
        Me.Label_P5.AutoSize = True
        Me.Label_P5.BackColor = System.Drawing.Color.White
        Me.Label_P5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P5.Location = New System.Drawing.Point(29, 240)
        Me.Label_P5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_P5.Name = "Label_P5"
        Me.Label_P5.Size = New System.Drawing.Size(25, 16)
        Me.Label_P5.TabIndex = 56
        Me.Label_P5.Text = "P5"
        Me.Label_P5.Visible = False
        '
        'Label_P3
        '
        Me.Label_P3.AutoSize = True
        Me.Label_P3.BackColor = System.Drawing.Color.White
        Me.Label_P3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P3.Location = New System.Drawing.Point(29, 155)
        Me.Label_P3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_P3.Name = "Label_P3"
        Me.Label_P3.Size = New System.Drawing.Size(25, 16)
        Me.Label_P3.TabIndex = 54
        Me.Label_P3.Text = "P3"
        Me.Label_P3.Visible = False
        '
        'Label_P4
        '
        Me.Label_P4.AutoSize = True
        Me.Label_P4.BackColor = System.Drawing.Color.White
        Me.Label_P4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P4.Location = New System.Drawing.Point(29, 197)
        Me.Label_P4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_P4.Name = "Label_P4"
        Me.Label_P4.Size = New System.Drawing.Size(25, 16)
        Me.Label_P4.TabIndex = 55
        Me.Label_P4.Text = "P4"
        Me.Label_P4.Visible = False
        '
        'Label_MotorP1
        '
        Me.Label_MotorP1.AutoSize = True
        Me.Label_MotorP1.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.Label_MotorP1.Location = New System.Drawing.Point(19, 140)
        Me.Label_MotorP1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_MotorP1.Name = "Label_MotorP1"
        Me.Label_MotorP1.Size = New System.Drawing.Size(122, 17)
        Me.Label_MotorP1.TabIndex = 54
        Me.Label_MotorP1.Text = "Produktmotor P1:"
        '
        'Label_SchieberFotozelle
        '
        Me.Label_SchieberFotozelle.AutoSize = True
        Me.Label_SchieberFotozelle.Location = New System.Drawing.Point(19, 91)
        Me.Label_SchieberFotozelle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_SchieberFotozelle.Name = "Label_SchieberFotozelle"
        Me.Label_SchieberFotozelle.Size = New System.Drawing.Size(141, 17)
        Me.Label_SchieberFotozelle.TabIndex = 88
        Me.Label_SchieberFotozelle.Text = "Schieber / Fotozelle:"
        '
        'Label_Zuckerausgabe
        '
        Me.Label_Zuckerausgabe.AutoSize = True
        Me.Label_Zuckerausgabe.Location = New System.Drawing.Point(19, 64)
        Me.Label_Zuckerausgabe.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Zuckerausgabe.Name = "Label_Zuckerausgabe"
        Me.Label_Zuckerausgabe.Size = New System.Drawing.Size(112, 17)
        Me.Label_Zuckerausgabe.TabIndex = 78
        Me.Label_Zuckerausgabe.Text = "Zuckerausgabe:"
        '
        'Label_Boiler
        '
        Me.Label_Boiler.AutoSize = True
        Me.Label_Boiler.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.Label_Boiler.Location = New System.Drawing.Point(19, 37)
        Me.Label_Boiler.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Boiler.Name = "Label_Boiler"
        Me.Label_Boiler.Size = New System.Drawing.Size(49, 17)
        Me.Label_Boiler.TabIndex = 75
        Me.Label_Boiler.Text = "Boiler:"
        '
        'GroupBox_Vorschau
        '
        Me.GroupBox_Vorschau.Controls.Add(Me.Label_MotorP7Wert)
        Me.GroupBox_Vorschau.Controls.Add(Me.Label_MotorP6Wert)
        Me.GroupBox_Vorschau.Controls.Add(Me.Label_MotorP5Wert)
        Me.GroupBox_Vorschau.Controls.Add(Me.Label_MotorP4Wert)
        Me.GroupBox_Vorschau.Controls.Add(Me.Label_MotorP3Wert)
        Me.GroupBox_Vorschau.Controls.Add(Me.Label_MotorP2Wert)
        Me.GroupBox_Vorschau.Controls.Add(Me.Label_MotorP1Wert)
        Me.GroupBox_Vorschau.Controls.Add(Me.Label_MotorP7)
        Me.GroupBox_Vorschau.Controls.Add(Me.Label_MotorP6)
        Me.GroupBox_Vorschau.Controls.Add(Me.Label_MotorP5)
        Me.GroupBox_Vorschau.Controls.Add(Me.Label_MotorP4)
        Me.GroupBox_Vorschau.Controls.Add(Me.Label_MotorP2)
        Me.GroupBox_Vorschau.Controls.Add(Me.Label_MotorP3)
        Me.GroupBox_Vorschau.Controls.Add(Me.Label_SchieberZelleWert)
        Me.GroupBox_Vorschau.Controls.Add(Me.Label_ZuckerWert)
        Me.GroupBox_Vorschau.Controls.Add(Me.Label_BoilerWert)
        Me.GroupBox_Vorschau.Controls.Add(Me.Label_Boiler)
        Me.GroupBox_Vorschau.Controls.Add(Me.Panel_Picture)
        Me.GroupBox_Vorschau.Controls.Add(Me.Label_MotorP1)
        Me.GroupBox_Vorschau.Controls.Add(Me.Label_SchieberFotozelle)
        Me.GroupBox_Vorschau.Controls.Add(Me.Label_Zuckerausgabe)
        Me.GroupBox_Vorschau.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Vorschau.Location = New System.Drawing.Point(7, 2)
        Me.GroupBox_Vorschau.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_Vorschau.Name = "GroupBox_Vorschau"
        Me.GroupBox_Vorschau.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_Vorschau.Size = New System.Drawing.Size(804, 478)
        Me.GroupBox_Vorschau.TabIndex = 94
        Me.GroupBox_Vorschau.TabStop = False
        Me.GroupBox_Vorschau.Text = "Vorschau"
        '
        'Label_MotorP7Wert
        '
        Me.Label_MotorP7Wert.AutoSize = True
        Me.Label_MotorP7Wert.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MotorP7Wert.Location = New System.Drawing.Point(212, 303)
        Me.Label_MotorP7Wert.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_MotorP7Wert.Name = "Label_MotorP7Wert"
        Me.Label_MotorP7Wert.Size = New System.Drawing.Size(55, 18)
        Me.Label_MotorP7Wert.TabIndex = 114
        Me.Label_MotorP7Wert.Text = "Boiler:"
        '
        'Label_MotorP6Wert
        '
        Me.Label_MotorP6Wert.AutoSize = True
        Me.Label_MotorP6Wert.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MotorP6Wert.Location = New System.Drawing.Point(212, 276)
        Me.Label_MotorP6Wert.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_MotorP6Wert.Name = "Label_MotorP6Wert"
        Me.Label_MotorP6Wert.Size = New System.Drawing.Size(55, 18)
        Me.Label_MotorP6Wert.TabIndex = 113
        Me.Label_MotorP6Wert.Text = "Boiler:"
        '
        'Label_MotorP5Wert
        '
        Me.Label_MotorP5Wert.AutoSize = True
        Me.Label_MotorP5Wert.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MotorP5Wert.Location = New System.Drawing.Point(212, 249)
        Me.Label_MotorP5Wert.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_MotorP5Wert.Name = "Label_MotorP5Wert"
        Me.Label_MotorP5Wert.Size = New System.Drawing.Size(55, 18)
        Me.Label_MotorP5Wert.TabIndex = 112
        Me.Label_MotorP5Wert.Text = "Boiler:"
        '
        'Label_MotorP4Wert
        '
        Me.Label_MotorP4Wert.AutoSize = True
        Me.Label_MotorP4Wert.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MotorP4Wert.Location = New System.Drawing.Point(212, 222)
        Me.Label_MotorP4Wert.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_MotorP4Wert.Name = "Label_MotorP4Wert"
        Me.Label_MotorP4Wert.Size = New System.Drawing.Size(55, 18)
        Me.Label_MotorP4Wert.TabIndex = 111
        Me.Label_MotorP4Wert.Text = "Boiler:"
        '
        'Label_MotorP3Wert
        '
        Me.Label_MotorP3Wert.AutoSize = True
        Me.Label_MotorP3Wert.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MotorP3Wert.Location = New System.Drawing.Point(212, 194)
        Me.Label_MotorP3Wert.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_MotorP3Wert.Name = "Label_MotorP3Wert"
        Me.Label_MotorP3Wert.Size = New System.Drawing.Size(55, 18)
        Me.Label_MotorP3Wert.TabIndex = 110
        Me.Label_MotorP3Wert.Text = "Boiler:"
        '
        'Label_MotorP2Wert
        '
        Me.Label_MotorP2Wert.AutoSize = True
        Me.Label_MotorP2Wert.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MotorP2Wert.Location = New System.Drawing.Point(212, 167)
        Me.Label_MotorP2Wert.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_MotorP2Wert.Name = "Label_MotorP2Wert"
        Me.Label_MotorP2Wert.Size = New System.Drawing.Size(55, 18)
        Me.Label_MotorP2Wert.TabIndex = 109
        Me.Label_MotorP2Wert.Text = "Boiler:"
        '
        'Label_MotorP1Wert
        '
        Me.Label_MotorP1Wert.AutoSize = True
        Me.Label_MotorP1Wert.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MotorP1Wert.Location = New System.Drawing.Point(212, 140)
        Me.Label_MotorP1Wert.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_MotorP1Wert.Name = "Label_MotorP1Wert"
        Me.Label_MotorP1Wert.Size = New System.Drawing.Size(55, 18)
        Me.Label_MotorP1Wert.TabIndex = 108
        Me.Label_MotorP1Wert.Text = "Boiler:"
        '
        'Label_MotorP7
        '
        Me.Label_MotorP7.AutoSize = True
        Me.Label_MotorP7.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.Label_MotorP7.Location = New System.Drawing.Point(19, 303)
        Me.Label_MotorP7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_MotorP7.Name = "Label_MotorP7"
        Me.Label_MotorP7.Size = New System.Drawing.Size(122, 17)
        Me.Label_MotorP7.TabIndex = 107
        Me.Label_MotorP7.Text = "Produktmotor P7:"
        '
        'Label_MotorP6
        '
        Me.Label_MotorP6.AutoSize = True
        Me.Label_MotorP6.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.Label_MotorP6.Location = New System.Drawing.Point(19, 276)
        Me.Label_MotorP6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_MotorP6.Name = "Label_MotorP6"
        Me.Label_MotorP6.Size = New System.Drawing.Size(122, 17)
        Me.Label_MotorP6.TabIndex = 106
        Me.Label_MotorP6.Text = "Produktmotor P6:"
        '
        'Label_MotorP5
        '
        Me.Label_MotorP5.AutoSize = True
        Me.Label_MotorP5.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.Label_MotorP5.Location = New System.Drawing.Point(19, 249)
        Me.Label_MotorP5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_MotorP5.Name = "Label_MotorP5"
        Me.Label_MotorP5.Size = New System.Drawing.Size(122, 17)
        Me.Label_MotorP5.TabIndex = 105
        Me.Label_MotorP5.Text = "Produktmotor P5:"
        '
        'Label_MotorP4
        '
        Me.Label_MotorP4.AutoSize = True
        Me.Label_MotorP4.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.Label_MotorP4.Location = New System.Drawing.Point(19, 222)
        Me.Label_MotorP4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_MotorP4.Name = "Label_MotorP4"
        Me.Label_MotorP4.Size = New System.Drawing.Size(122, 17)
        Me.Label_MotorP4.TabIndex = 104
        Me.Label_MotorP4.Text = "Produktmotor P4:"
        '
        'Label_MotorP2
        '
        Me.Label_MotorP2.AutoSize = True
        Me.Label_MotorP2.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.Label_MotorP2.Location = New System.Drawing.Point(19, 167)
        Me.Label_MotorP2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_MotorP2.Name = "Label_MotorP2"
        Me.Label_MotorP2.Size = New System.Drawing.Size(122, 17)
        Me.Label_MotorP2.TabIndex = 103
        Me.Label_MotorP2.Text = "Produktmotor P2:"
        '
        'Label_MotorP3
        '
        Me.Label_MotorP3.AutoSize = True
        Me.Label_MotorP3.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.Label_MotorP3.Location = New System.Drawing.Point(19, 194)
        Me.Label_MotorP3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_MotorP3.Name = "Label_MotorP3"
        Me.Label_MotorP3.Size = New System.Drawing.Size(122, 17)
        Me.Label_MotorP3.TabIndex = 102
        Me.Label_MotorP3.Text = "Produktmotor P3:"
        '
        'Label_SchieberZelleWert
        '
        Me.Label_SchieberZelleWert.AutoSize = True
        Me.Label_SchieberZelleWert.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SchieberZelleWert.Location = New System.Drawing.Point(212, 92)
        Me.Label_SchieberZelleWert.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_SchieberZelleWert.Name = "Label_SchieberZelleWert"
        Me.Label_SchieberZelleWert.Size = New System.Drawing.Size(55, 18)
        Me.Label_SchieberZelleWert.TabIndex = 99
        Me.Label_SchieberZelleWert.Text = "Boiler:"
        '
        'Label_ZuckerWert
        '
        Me.Label_ZuckerWert.AutoSize = True
        Me.Label_ZuckerWert.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ZuckerWert.Location = New System.Drawing.Point(212, 65)
        Me.Label_ZuckerWert.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_ZuckerWert.Name = "Label_ZuckerWert"
        Me.Label_ZuckerWert.Size = New System.Drawing.Size(55, 18)
        Me.Label_ZuckerWert.TabIndex = 97
        Me.Label_ZuckerWert.Text = "Boiler:"
        '
        'Label_BoilerWert
        '
        Me.Label_BoilerWert.AutoSize = True
        Me.Label_BoilerWert.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_BoilerWert.Location = New System.Drawing.Point(212, 37)
        Me.Label_BoilerWert.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_BoilerWert.Name = "Label_BoilerWert"
        Me.Label_BoilerWert.Size = New System.Drawing.Size(55, 18)
        Me.Label_BoilerWert.TabIndex = 93
        Me.Label_BoilerWert.Text = "Boiler:"
        '
        'Popup_Vorschau
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(816, 486)
        Me.Controls.Add(Me.GroupBox_Vorschau)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Popup_Vorschau"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Popup_Vorschau"
        Me.Panel_Picture.ResumeLayout(False)
        Me.Panel_Picture.PerformLayout()
        Me.GroupBox_Vorschau.ResumeLayout(False)
        Me.GroupBox_Vorschau.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Picture As System.Windows.Forms.Panel
    Friend WithEvents Label_M4 As System.Windows.Forms.Label
    Friend WithEvents Label_v1 As System.Windows.Forms.Label
    Friend WithEvents Label_v2 As System.Windows.Forms.Label
    Friend WithEvents Label_P7 As System.Windows.Forms.Label
    Friend WithEvents Label_M3 As System.Windows.Forms.Label
    Friend WithEvents Label_P1 As System.Windows.Forms.Label
    Friend WithEvents Label_M2 As System.Windows.Forms.Label
    Friend WithEvents Label_P6 As System.Windows.Forms.Label
    Friend WithEvents Label_M1 As System.Windows.Forms.Label
    Friend WithEvents Label_P2 As System.Windows.Forms.Label
    Friend WithEvents Label_P5 As System.Windows.Forms.Label
    Friend WithEvents Label_P3 As System.Windows.Forms.Label
    Friend WithEvents Label_P4 As System.Windows.Forms.Label
    Friend WithEvents Label_MotorP1 As System.Windows.Forms.Label
    Friend WithEvents Label_SchieberFotozelle As System.Windows.Forms.Label
    Friend WithEvents Label_Zuckerausgabe As System.Windows.Forms.Label
    Friend WithEvents Label_Boiler As System.Windows.Forms.Label
    Friend WithEvents GroupBox_Vorschau As System.Windows.Forms.GroupBox
    Friend WithEvents Label_SchieberZelleWert As System.Windows.Forms.Label
    Friend WithEvents Label_ZuckerWert As System.Windows.Forms.Label
    Friend WithEvents Label_BoilerWert As System.Windows.Forms.Label
    Friend WithEvents Label_MotorP7Wert As System.Windows.Forms.Label
    Friend WithEvents Label_MotorP6Wert As System.Windows.Forms.Label
    Friend WithEvents Label_MotorP5Wert As System.Windows.Forms.Label
    Friend WithEvents Label_MotorP4Wert As System.Windows.Forms.Label
    Friend WithEvents Label_MotorP3Wert As System.Windows.Forms.Label
    Friend WithEvents Label_MotorP2Wert As System.Windows.Forms.Label
    Friend WithEvents Label_MotorP1Wert As System.Windows.Forms.Label
    Friend WithEvents Label_MotorP7 As System.Windows.Forms.Label
    Friend WithEvents Label_MotorP6 As System.Windows.Forms.Label
    Friend WithEvents Label_MotorP5 As System.Windows.Forms.Label
    Friend WithEvents Label_MotorP4 As System.Windows.Forms.Label
    Friend WithEvents Label_MotorP2 As System.Windows.Forms.Label
    Friend WithEvents Label_MotorP3 As System.Windows.Forms.Label
End Class
