<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GUI_Fan
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GUI_Fan))
        Me.BtnOFF = New System.Windows.Forms.Button()
        Me.BtnLuceMod = New System.Windows.Forms.Button()
        Me.BtnRGB = New System.Windows.Forms.Button()
        Me.PictureFan = New System.Windows.Forms.PictureBox()
        Me.TrackLuminosità = New System.Windows.Forms.TrackBar()
        Me.TrackSpeed = New System.Windows.Forms.TrackBar()
        Me.Fan_1 = New System.Windows.Forms.PictureBox()
        Me.Fan_3 = New System.Windows.Forms.PictureBox()
        Me.Fan_2 = New System.Windows.Forms.PictureBox()
        Me.InLuce = New System.Windows.Forms.Label()
        Me.InRGB_MOD = New System.Windows.Forms.Label()
        Me.InOFF = New System.Windows.Forms.Label()
        Me.InFan_1 = New System.Windows.Forms.Label()
        Me.InFan_3 = New System.Windows.Forms.Label()
        Me.InFan_2 = New System.Windows.Forms.Label()
        Me.InLuminosità = New System.Windows.Forms.Label()
        Me.BtnAutoVelocità = New System.Windows.Forms.Label()
        Me.InColorFn = New System.Windows.Forms.Label()
        Me.BtColorRed = New System.Windows.Forms.PictureBox()
        Me.BtColorBlue = New System.Windows.Forms.PictureBox()
        Me.BtColorGreen = New System.Windows.Forms.PictureBox()
        Me.BtColorViolet = New System.Windows.Forms.PictureBox()
        Me.BtColorOrange = New System.Windows.Forms.PictureBox()
        Me.BtColorYello = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtColorLightBlue = New System.Windows.Forms.PictureBox()
        Me.BtnLOW = New System.Windows.Forms.Button()
        Me.BtnMax = New System.Windows.Forms.Button()
        Me.Timer_GUI_Fan = New System.Windows.Forms.Timer(Me.components)
        Me.BtnSpeedLow = New System.Windows.Forms.Button()
        Me.BtnSpeedMax = New System.Windows.Forms.Button()
        Me.lnTemp = New System.Windows.Forms.Label()
        Me.RST_Fan = New System.Windows.Forms.Label()
        Me.CipSet_Temp = New System.Windows.Forms.Label()
        Me.CPU_Temp = New System.Windows.Forms.Label()
        Me.GPU_Temp = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        CType(Me.PictureFan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackLuminosità, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fan_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fan_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fan_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtColorRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtColorBlue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtColorGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtColorViolet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtColorOrange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtColorYello, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtColorLightBlue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnOFF
        '
        Me.BtnOFF.BackColor = System.Drawing.Color.Transparent
        Me.BtnOFF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnOFF.FlatAppearance.BorderSize = 0
        Me.BtnOFF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnOFF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnOFF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnOFF.Image = Global.GUI_Arduino.My.Resources.Resources.OFFF
        Me.BtnOFF.Location = New System.Drawing.Point(185, 296)
        Me.BtnOFF.Name = "BtnOFF"
        Me.BtnOFF.Size = New System.Drawing.Size(61, 61)
        Me.BtnOFF.TabIndex = 0
        Me.BtnOFF.UseVisualStyleBackColor = False
        '
        'BtnLuceMod
        '
        Me.BtnLuceMod.BackColor = System.Drawing.Color.Transparent
        Me.BtnLuceMod.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnLuceMod.FlatAppearance.BorderSize = 0
        Me.BtnLuceMod.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnLuceMod.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnLuceMod.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLuceMod.Image = Global.GUI_Arduino.My.Resources.Resources.TLa
        Me.BtnLuceMod.Location = New System.Drawing.Point(50, 296)
        Me.BtnLuceMod.Name = "BtnLuceMod"
        Me.BtnLuceMod.Size = New System.Drawing.Size(61, 61)
        Me.BtnLuceMod.TabIndex = 1
        Me.BtnLuceMod.UseVisualStyleBackColor = False
        '
        'BtnRGB
        '
        Me.BtnRGB.BackColor = System.Drawing.Color.Transparent
        Me.BtnRGB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnRGB.FlatAppearance.BorderSize = 0
        Me.BtnRGB.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnRGB.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnRGB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRGB.Image = Global.GUI_Arduino.My.Resources.Resources.RGB
        Me.BtnRGB.Location = New System.Drawing.Point(320, 296)
        Me.BtnRGB.Name = "BtnRGB"
        Me.BtnRGB.Size = New System.Drawing.Size(61, 61)
        Me.BtnRGB.TabIndex = 2
        Me.BtnRGB.UseVisualStyleBackColor = False
        '
        'PictureFan
        '
        Me.PictureFan.BackColor = System.Drawing.Color.Transparent
        Me.PictureFan.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureFan.Image = Global.GUI_Arduino.My.Resources.Resources.Fan_Nero
        Me.PictureFan.Location = New System.Drawing.Point(175, 55)
        Me.PictureFan.Name = "PictureFan"
        Me.PictureFan.Size = New System.Drawing.Size(195, 195)
        Me.PictureFan.TabIndex = 3
        Me.PictureFan.TabStop = False
        '
        'TrackLuminosità
        '
        Me.TrackLuminosità.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.TrackLuminosità.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackLuminosità.LargeChange = 0
        Me.TrackLuminosità.Location = New System.Drawing.Point(501, 212)
        Me.TrackLuminosità.Maximum = 255
        Me.TrackLuminosità.Minimum = 5
        Me.TrackLuminosità.Name = "TrackLuminosità"
        Me.TrackLuminosità.Size = New System.Drawing.Size(164, 45)
        Me.TrackLuminosità.SmallChange = 0
        Me.TrackLuminosità.TabIndex = 4
        Me.TrackLuminosità.TickFrequency = 23
        Me.TrackLuminosità.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TrackLuminosità.Value = 5
        '
        'TrackSpeed
        '
        Me.TrackSpeed.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.TrackSpeed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackSpeed.LargeChange = 0
        Me.TrackSpeed.Location = New System.Drawing.Point(501, 138)
        Me.TrackSpeed.Maximum = 1255
        Me.TrackSpeed.Minimum = 1000
        Me.TrackSpeed.Name = "TrackSpeed"
        Me.TrackSpeed.Size = New System.Drawing.Size(164, 45)
        Me.TrackSpeed.SmallChange = 0
        Me.TrackSpeed.TabIndex = 4
        Me.TrackSpeed.TickFrequency = 23
        Me.TrackSpeed.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TrackSpeed.Value = 1000
        '
        'Fan_1
        '
        Me.Fan_1.BackColor = System.Drawing.Color.Transparent
        Me.Fan_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Fan_1.Enabled = False
        Me.Fan_1.Image = Global.GUI_Arduino.My.Resources.Resources.FinestraFanIcona
        Me.Fan_1.Location = New System.Drawing.Point(467, 300)
        Me.Fan_1.Name = "Fan_1"
        Me.Fan_1.Size = New System.Drawing.Size(53, 53)
        Me.Fan_1.TabIndex = 5
        Me.Fan_1.TabStop = False
        '
        'Fan_3
        '
        Me.Fan_3.BackColor = System.Drawing.Color.Transparent
        Me.Fan_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Fan_3.Enabled = False
        Me.Fan_3.Image = Global.GUI_Arduino.My.Resources.Resources.FinestraFanIcona
        Me.Fan_3.Location = New System.Drawing.Point(654, 300)
        Me.Fan_3.Name = "Fan_3"
        Me.Fan_3.Size = New System.Drawing.Size(53, 53)
        Me.Fan_3.TabIndex = 6
        Me.Fan_3.TabStop = False
        '
        'Fan_2
        '
        Me.Fan_2.BackColor = System.Drawing.Color.Transparent
        Me.Fan_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Fan_2.Enabled = False
        Me.Fan_2.Image = Global.GUI_Arduino.My.Resources.Resources.FinestraFanIcona
        Me.Fan_2.Location = New System.Drawing.Point(561, 300)
        Me.Fan_2.Name = "Fan_2"
        Me.Fan_2.Size = New System.Drawing.Size(53, 53)
        Me.Fan_2.TabIndex = 7
        Me.Fan_2.TabStop = False
        '
        'InLuce
        '
        Me.InLuce.AutoSize = True
        Me.InLuce.BackColor = System.Drawing.Color.Transparent
        Me.InLuce.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InLuce.ForeColor = System.Drawing.Color.Gold
        Me.InLuce.Location = New System.Drawing.Point(57, 359)
        Me.InLuce.Name = "InLuce"
        Me.InLuce.Size = New System.Drawing.Size(49, 18)
        Me.InLuce.TabIndex = 8
        Me.InLuce.Text = "Luce"
        '
        'InRGB_MOD
        '
        Me.InRGB_MOD.AutoSize = True
        Me.InRGB_MOD.BackColor = System.Drawing.Color.Transparent
        Me.InRGB_MOD.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InRGB_MOD.ForeColor = System.Drawing.Color.Gold
        Me.InRGB_MOD.Location = New System.Drawing.Point(307, 359)
        Me.InRGB_MOD.Name = "InRGB_MOD"
        Me.InRGB_MOD.Size = New System.Drawing.Size(93, 18)
        Me.InRGB_MOD.TabIndex = 9
        Me.InRGB_MOD.Text = "RGB_MOD"
        '
        'InOFF
        '
        Me.InOFF.AutoSize = True
        Me.InOFF.BackColor = System.Drawing.Color.Transparent
        Me.InOFF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InOFF.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InOFF.ForeColor = System.Drawing.Color.Gold
        Me.InOFF.Location = New System.Drawing.Point(182, 359)
        Me.InOFF.Name = "InOFF"
        Me.InOFF.Size = New System.Drawing.Size(70, 18)
        Me.InOFF.TabIndex = 10
        Me.InOFF.Text = "Spento"
        '
        'InFan_1
        '
        Me.InFan_1.AutoSize = True
        Me.InFan_1.BackColor = System.Drawing.Color.Transparent
        Me.InFan_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InFan_1.ForeColor = System.Drawing.Color.Gray
        Me.InFan_1.Location = New System.Drawing.Point(465, 356)
        Me.InFan_1.Name = "InFan_1"
        Me.InFan_1.Size = New System.Drawing.Size(59, 18)
        Me.InFan_1.TabIndex = 11
        Me.InFan_1.Text = "Fan-1"
        '
        'InFan_3
        '
        Me.InFan_3.AutoSize = True
        Me.InFan_3.BackColor = System.Drawing.Color.Transparent
        Me.InFan_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InFan_3.ForeColor = System.Drawing.Color.Gray
        Me.InFan_3.Location = New System.Drawing.Point(652, 356)
        Me.InFan_3.Name = "InFan_3"
        Me.InFan_3.Size = New System.Drawing.Size(59, 18)
        Me.InFan_3.TabIndex = 12
        Me.InFan_3.Text = "Fan-3"
        '
        'InFan_2
        '
        Me.InFan_2.AutoSize = True
        Me.InFan_2.BackColor = System.Drawing.Color.Transparent
        Me.InFan_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InFan_2.ForeColor = System.Drawing.Color.Gray
        Me.InFan_2.Location = New System.Drawing.Point(559, 356)
        Me.InFan_2.Name = "InFan_2"
        Me.InFan_2.Size = New System.Drawing.Size(59, 18)
        Me.InFan_2.TabIndex = 13
        Me.InFan_2.Text = "Fan-2"
        '
        'InLuminosità
        '
        Me.InLuminosità.AutoSize = True
        Me.InLuminosità.BackColor = System.Drawing.Color.Transparent
        Me.InLuminosità.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InLuminosità.Font = New System.Drawing.Font("Verdana", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InLuminosità.ForeColor = System.Drawing.Color.Gold
        Me.InLuminosità.Location = New System.Drawing.Point(520, 186)
        Me.InLuminosità.Name = "InLuminosità"
        Me.InLuminosità.Size = New System.Drawing.Size(130, 23)
        Me.InLuminosità.TabIndex = 14
        Me.InLuminosità.Text = "Luminosità"
        '
        'BtnAutoVelocità
        '
        Me.BtnAutoVelocità.AutoSize = True
        Me.BtnAutoVelocità.BackColor = System.Drawing.Color.Transparent
        Me.BtnAutoVelocità.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnAutoVelocità.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAutoVelocità.Font = New System.Drawing.Font("Verdana", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAutoVelocità.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnAutoVelocità.Location = New System.Drawing.Point(536, 115)
        Me.BtnAutoVelocità.Name = "BtnAutoVelocità"
        Me.BtnAutoVelocità.Size = New System.Drawing.Size(98, 23)
        Me.BtnAutoVelocità.TabIndex = 15
        Me.BtnAutoVelocità.Text = "Velocità"
        '
        'InColorFn
        '
        Me.InColorFn.AutoSize = True
        Me.InColorFn.BackColor = System.Drawing.Color.Transparent
        Me.InColorFn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InColorFn.Font = New System.Drawing.Font("Verdana", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InColorFn.ForeColor = System.Drawing.Color.Gold
        Me.InColorFn.Location = New System.Drawing.Point(188, 25)
        Me.InColorFn.Name = "InColorFn"
        Me.InColorFn.Size = New System.Drawing.Size(167, 23)
        Me.InColorFn.TabIndex = 16
        Me.InColorFn.Text = "Colore ventola"
        '
        'BtColorRed
        '
        Me.BtColorRed.BackColor = System.Drawing.Color.Red
        Me.BtColorRed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtColorRed.Location = New System.Drawing.Point(489, 55)
        Me.BtColorRed.Name = "BtColorRed"
        Me.BtColorRed.Size = New System.Drawing.Size(35, 15)
        Me.BtColorRed.TabIndex = 17
        Me.BtColorRed.TabStop = False
        '
        'BtColorBlue
        '
        Me.BtColorBlue.BackColor = System.Drawing.Color.Blue
        Me.BtColorBlue.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtColorBlue.Location = New System.Drawing.Point(655, 55)
        Me.BtColorBlue.Name = "BtColorBlue"
        Me.BtColorBlue.Size = New System.Drawing.Size(35, 15)
        Me.BtColorBlue.TabIndex = 18
        Me.BtColorBlue.TabStop = False
        '
        'BtColorGreen
        '
        Me.BtColorGreen.BackColor = System.Drawing.Color.Lime
        Me.BtColorGreen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtColorGreen.Location = New System.Drawing.Point(572, 55)
        Me.BtColorGreen.Name = "BtColorGreen"
        Me.BtColorGreen.Size = New System.Drawing.Size(35, 15)
        Me.BtColorGreen.TabIndex = 19
        Me.BtColorGreen.TabStop = False
        '
        'BtColorViolet
        '
        Me.BtColorViolet.BackColor = System.Drawing.Color.Magenta
        Me.BtColorViolet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtColorViolet.Location = New System.Drawing.Point(535, 83)
        Me.BtColorViolet.Name = "BtColorViolet"
        Me.BtColorViolet.Size = New System.Drawing.Size(35, 15)
        Me.BtColorViolet.TabIndex = 20
        Me.BtColorViolet.TabStop = False
        '
        'BtColorOrange
        '
        Me.BtColorOrange.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtColorOrange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtColorOrange.Location = New System.Drawing.Point(465, 83)
        Me.BtColorOrange.Name = "BtColorOrange"
        Me.BtColorOrange.Size = New System.Drawing.Size(35, 15)
        Me.BtColorOrange.TabIndex = 21
        Me.BtColorOrange.TabStop = False
        '
        'BtColorYello
        '
        Me.BtColorYello.BackColor = System.Drawing.Color.Yellow
        Me.BtColorYello.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtColorYello.Location = New System.Drawing.Point(610, 83)
        Me.BtColorYello.Name = "BtColorYello"
        Me.BtColorYello.Size = New System.Drawing.Size(35, 15)
        Me.BtColorYello.TabIndex = 22
        Me.BtColorYello.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Verdana", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gold
        Me.Label2.Location = New System.Drawing.Point(498, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(191, 23)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Seleziona Colore"
        '
        'BtColorLightBlue
        '
        Me.BtColorLightBlue.BackColor = System.Drawing.Color.Aqua
        Me.BtColorLightBlue.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtColorLightBlue.Location = New System.Drawing.Point(676, 83)
        Me.BtColorLightBlue.Name = "BtColorLightBlue"
        Me.BtColorLightBlue.Size = New System.Drawing.Size(35, 15)
        Me.BtColorLightBlue.TabIndex = 24
        Me.BtColorLightBlue.TabStop = False
        '
        'BtnLOW
        '
        Me.BtnLOW.BackColor = System.Drawing.Color.Transparent
        Me.BtnLOW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnLOW.FlatAppearance.BorderSize = 0
        Me.BtnLOW.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnLOW.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnLOW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLOW.Image = Global.GUI_Arduino.My.Resources.Resources.Luminositàico22
        Me.BtnLOW.Location = New System.Drawing.Point(459, 212)
        Me.BtnLOW.Name = "BtnLOW"
        Me.BtnLOW.Size = New System.Drawing.Size(45, 45)
        Me.BtnLOW.TabIndex = 25
        Me.BtnLOW.UseVisualStyleBackColor = False
        '
        'BtnMax
        '
        Me.BtnMax.BackColor = System.Drawing.Color.Transparent
        Me.BtnMax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMax.FlatAppearance.BorderSize = 0
        Me.BtnMax.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnMax.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnMax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMax.Image = Global.GUI_Arduino.My.Resources.Resources.Luminositàico51
        Me.BtnMax.Location = New System.Drawing.Point(661, 212)
        Me.BtnMax.Name = "BtnMax"
        Me.BtnMax.Size = New System.Drawing.Size(45, 45)
        Me.BtnMax.TabIndex = 26
        Me.BtnMax.UseVisualStyleBackColor = False
        '
        'Timer_GUI_Fan
        '
        Me.Timer_GUI_Fan.Interval = 2000
        '
        'BtnSpeedLow
        '
        Me.BtnSpeedLow.BackColor = System.Drawing.Color.Transparent
        Me.BtnSpeedLow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnSpeedLow.FlatAppearance.BorderSize = 0
        Me.BtnSpeedLow.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnSpeedLow.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnSpeedLow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSpeedLow.Image = Global.GUI_Arduino.My.Resources.Resources.IconaSpeedFanMin
        Me.BtnSpeedLow.Location = New System.Drawing.Point(459, 137)
        Me.BtnSpeedLow.Name = "BtnSpeedLow"
        Me.BtnSpeedLow.Size = New System.Drawing.Size(45, 45)
        Me.BtnSpeedLow.TabIndex = 27
        Me.BtnSpeedLow.UseVisualStyleBackColor = False
        '
        'BtnSpeedMax
        '
        Me.BtnSpeedMax.BackColor = System.Drawing.Color.Transparent
        Me.BtnSpeedMax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnSpeedMax.FlatAppearance.BorderSize = 0
        Me.BtnSpeedMax.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnSpeedMax.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnSpeedMax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSpeedMax.Image = Global.GUI_Arduino.My.Resources.Resources.IconaSpeedFanMax
        Me.BtnSpeedMax.Location = New System.Drawing.Point(661, 137)
        Me.BtnSpeedMax.Name = "BtnSpeedMax"
        Me.BtnSpeedMax.Size = New System.Drawing.Size(45, 45)
        Me.BtnSpeedMax.TabIndex = 28
        Me.BtnSpeedMax.UseVisualStyleBackColor = False
        '
        'lnTemp
        '
        Me.lnTemp.AutoSize = True
        Me.lnTemp.BackColor = System.Drawing.Color.Transparent
        Me.lnTemp.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnTemp.ForeColor = System.Drawing.Color.Gold
        Me.lnTemp.Location = New System.Drawing.Point(32, 38)
        Me.lnTemp.Name = "lnTemp"
        Me.lnTemp.Size = New System.Drawing.Size(65, 23)
        Me.lnTemp.TabIndex = 29
        Me.lnTemp.Text = "NC°C"
        '
        'RST_Fan
        '
        Me.RST_Fan.AutoSize = True
        Me.RST_Fan.BackColor = System.Drawing.Color.Transparent
        Me.RST_Fan.Cursor = System.Windows.Forms.Cursors.No
        Me.RST_Fan.Enabled = False
        Me.RST_Fan.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RST_Fan.ForeColor = System.Drawing.Color.Red
        Me.RST_Fan.Location = New System.Drawing.Point(32, 227)
        Me.RST_Fan.Name = "RST_Fan"
        Me.RST_Fan.Size = New System.Drawing.Size(65, 23)
        Me.RST_Fan.TabIndex = 30
        Me.RST_Fan.Text = "RSET"
        '
        'CipSet_Temp
        '
        Me.CipSet_Temp.AutoSize = True
        Me.CipSet_Temp.BackColor = System.Drawing.Color.Transparent
        Me.CipSet_Temp.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CipSet_Temp.ForeColor = System.Drawing.Color.Gold
        Me.CipSet_Temp.Location = New System.Drawing.Point(32, 173)
        Me.CipSet_Temp.Name = "CipSet_Temp"
        Me.CipSet_Temp.Size = New System.Drawing.Size(65, 23)
        Me.CipSet_Temp.TabIndex = 31
        Me.CipSet_Temp.Text = "NC°C"
        '
        'CPU_Temp
        '
        Me.CPU_Temp.AutoSize = True
        Me.CPU_Temp.BackColor = System.Drawing.Color.Transparent
        Me.CPU_Temp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CPU_Temp.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CPU_Temp.ForeColor = System.Drawing.Color.Gold
        Me.CPU_Temp.Location = New System.Drawing.Point(32, 128)
        Me.CPU_Temp.Name = "CPU_Temp"
        Me.CPU_Temp.Size = New System.Drawing.Size(65, 23)
        Me.CPU_Temp.TabIndex = 32
        Me.CPU_Temp.Text = "NC°C"
        '
        'GPU_Temp
        '
        Me.GPU_Temp.AutoSize = True
        Me.GPU_Temp.BackColor = System.Drawing.Color.Transparent
        Me.GPU_Temp.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPU_Temp.ForeColor = System.Drawing.Color.Gold
        Me.GPU_Temp.Location = New System.Drawing.Point(32, 83)
        Me.GPU_Temp.Name = "GPU_Temp"
        Me.GPU_Temp.Size = New System.Drawing.Size(65, 23)
        Me.GPU_Temp.TabIndex = 33
        Me.GPU_Temp.Text = "NC°C"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(110, 256)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(229, 21)
        Me.TextBox3.TabIndex = 34
        Me.TextBox3.Visible = False
        '
        'GUI_Fan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = Global.GUI_Arduino.My.Resources.Resources.InfoGUI_1_2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(742, 396)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.GPU_Temp)
        Me.Controls.Add(Me.CPU_Temp)
        Me.Controls.Add(Me.CipSet_Temp)
        Me.Controls.Add(Me.RST_Fan)
        Me.Controls.Add(Me.lnTemp)
        Me.Controls.Add(Me.BtnSpeedMax)
        Me.Controls.Add(Me.BtnSpeedLow)
        Me.Controls.Add(Me.BtnMax)
        Me.Controls.Add(Me.BtnLOW)
        Me.Controls.Add(Me.BtColorLightBlue)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BtColorYello)
        Me.Controls.Add(Me.BtColorOrange)
        Me.Controls.Add(Me.BtColorViolet)
        Me.Controls.Add(Me.BtColorGreen)
        Me.Controls.Add(Me.BtColorBlue)
        Me.Controls.Add(Me.BtColorRed)
        Me.Controls.Add(Me.InColorFn)
        Me.Controls.Add(Me.BtnAutoVelocità)
        Me.Controls.Add(Me.InLuminosità)
        Me.Controls.Add(Me.InFan_2)
        Me.Controls.Add(Me.InFan_3)
        Me.Controls.Add(Me.InFan_1)
        Me.Controls.Add(Me.InOFF)
        Me.Controls.Add(Me.InRGB_MOD)
        Me.Controls.Add(Me.InLuce)
        Me.Controls.Add(Me.Fan_2)
        Me.Controls.Add(Me.Fan_3)
        Me.Controls.Add(Me.Fan_1)
        Me.Controls.Add(Me.TrackSpeed)
        Me.Controls.Add(Me.TrackLuminosità)
        Me.Controls.Add(Me.PictureFan)
        Me.Controls.Add(Me.BtnRGB)
        Me.Controls.Add(Me.BtnLuceMod)
        Me.Controls.Add(Me.BtnOFF)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "GUI_Fan"
        Me.Text = "GestioneVentole"
        CType(Me.PictureFan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackLuminosità, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fan_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fan_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fan_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtColorRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtColorBlue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtColorGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtColorViolet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtColorOrange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtColorYello, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtColorLightBlue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnOFF As Button
    Friend WithEvents BtnLuceMod As Button
    Friend WithEvents BtnRGB As Button
    Friend WithEvents PictureFan As PictureBox
    Friend WithEvents TrackLuminosità As TrackBar
    Friend WithEvents TrackSpeed As TrackBar
    Friend WithEvents Fan_1 As PictureBox
    Friend WithEvents Fan_3 As PictureBox
    Friend WithEvents Fan_2 As PictureBox
    Friend WithEvents InLuce As Label
    Friend WithEvents InRGB_MOD As Label
    Friend WithEvents InOFF As Label
    Friend WithEvents InFan_1 As Label
    Friend WithEvents InFan_3 As Label
    Friend WithEvents InFan_2 As Label
    Friend WithEvents InLuminosità As Label
    Friend WithEvents BtnAutoVelocità As Label
    Friend WithEvents InColorFn As Label
    Friend WithEvents BtColorRed As PictureBox
    Friend WithEvents BtColorBlue As PictureBox
    Friend WithEvents BtColorGreen As PictureBox
    Friend WithEvents BtColorViolet As PictureBox
    Friend WithEvents BtColorOrange As PictureBox
    Friend WithEvents BtColorYello As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents BtColorLightBlue As PictureBox
    Friend WithEvents BtnLOW As Button
    Friend WithEvents BtnMax As Button
    Friend WithEvents Timer_GUI_Fan As Timer
    Friend WithEvents BtnSpeedLow As Button
    Friend WithEvents BtnSpeedMax As Button
    Friend WithEvents lnTemp As Label
    Friend WithEvents RST_Fan As Label
    Friend WithEvents CipSet_Temp As Label
    Friend WithEvents CPU_Temp As Label
    Friend WithEvents GPU_Temp As Label
    Friend WithEvents TextBox3 As TextBox
End Class
