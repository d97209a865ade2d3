<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GUI_Audio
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
    'Può essere modificata in Progettazione Windows Form.  Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GUI_Audio))
        Me.Audio_Luminosità = New System.Windows.Forms.TrackBar()
        Me.InLuce = New System.Windows.Forms.Label()
        Me.InOFF = New System.Windows.Forms.Label()
        Me.InRGB_MOD = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ColorBarID = New System.Windows.Forms.Panel()
        Me.Timer_GUI_Audio = New System.Windows.Forms.Timer(Me.components)
        Me.TrackBarSuono = New System.Windows.Forms.TrackBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BtnRosso = New System.Windows.Forms.PictureBox()
        Me.BtnBlu = New System.Windows.Forms.PictureBox()
        Me.BtnViola = New System.Windows.Forms.PictureBox()
        Me.BtnArcancio = New System.Windows.Forms.PictureBox()
        Me.BtnAzzurro = New System.Windows.Forms.PictureBox()
        Me.BtnVerde = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.BtnGiallo = New System.Windows.Forms.PictureBox()
        Me.BtnSmax = New System.Windows.Forms.Button()
        Me.BtnSlow = New System.Windows.Forms.Button()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.BtnAudio_MOD = New System.Windows.Forms.Button()
        Me.BtnMaxL = New System.Windows.Forms.Button()
        Me.BtnLOWL = New System.Windows.Forms.Button()
        Me.BtnRGB = New System.Windows.Forms.Button()
        Me.BtnOFF = New System.Windows.Forms.Button()
        Me.BtnLuceMod = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.Audio_Luminosità, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarSuono, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnRosso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnViola, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnArcancio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnAzzurro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnVerde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnGiallo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Audio_Luminosità
        '
        Me.Audio_Luminosità.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Audio_Luminosità.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Audio_Luminosità.LargeChange = 0
        Me.Audio_Luminosità.Location = New System.Drawing.Point(484, 329)
        Me.Audio_Luminosità.Maximum = 255
        Me.Audio_Luminosità.Minimum = 5
        Me.Audio_Luminosità.Name = "Audio_Luminosità"
        Me.Audio_Luminosità.Size = New System.Drawing.Size(185, 45)
        Me.Audio_Luminosità.SmallChange = 0
        Me.Audio_Luminosità.TabIndex = 4
        Me.Audio_Luminosità.TickFrequency = 23
        Me.Audio_Luminosità.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.Audio_Luminosità.Value = 5
        '
        'InLuce
        '
        Me.InLuce.AutoSize = True
        Me.InLuce.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.InLuce.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InLuce.ForeColor = System.Drawing.Color.Gold
        Me.InLuce.Location = New System.Drawing.Point(53, 282)
        Me.InLuce.Name = "InLuce"
        Me.InLuce.Size = New System.Drawing.Size(53, 20)
        Me.InLuce.TabIndex = 29
        Me.InLuce.Text = "Luce"
        '
        'InOFF
        '
        Me.InOFF.AutoSize = True
        Me.InOFF.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.InOFF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InOFF.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InOFF.ForeColor = System.Drawing.Color.Gold
        Me.InOFF.Location = New System.Drawing.Point(140, 181)
        Me.InOFF.Name = "InOFF"
        Me.InOFF.Size = New System.Drawing.Size(76, 20)
        Me.InOFF.TabIndex = 30
        Me.InOFF.Text = "Spento"
        '
        'InRGB_MOD
        '
        Me.InRGB_MOD.AutoSize = True
        Me.InRGB_MOD.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.InRGB_MOD.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InRGB_MOD.ForeColor = System.Drawing.Color.Gold
        Me.InRGB_MOD.Location = New System.Drawing.Point(154, 282)
        Me.InRGB_MOD.Name = "InRGB_MOD"
        Me.InRGB_MOD.Size = New System.Drawing.Size(49, 20)
        Me.InRGB_MOD.TabIndex = 31
        Me.InRGB_MOD.Text = "RGB"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gold
        Me.Label1.Location = New System.Drawing.Point(29, 181)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 20)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "Visualizer"
        '
        'ColorBarID
        '
        Me.ColorBarID.BackColor = System.Drawing.Color.Gold
        Me.ColorBarID.Location = New System.Drawing.Point(95, 150)
        Me.ColorBarID.Name = "ColorBarID"
        Me.ColorBarID.Size = New System.Drawing.Size(553, 7)
        Me.ColorBarID.TabIndex = 34
        '
        'Timer_GUI_Audio
        '
        Me.Timer_GUI_Audio.Interval = 20
        '
        'TrackBarSuono
        '
        Me.TrackBarSuono.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.TrackBarSuono.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBarSuono.LargeChange = 0
        Me.TrackBarSuono.Location = New System.Drawing.Point(484, 184)
        Me.TrackBarSuono.Maximum = 100
        Me.TrackBarSuono.Name = "TrackBarSuono"
        Me.TrackBarSuono.Size = New System.Drawing.Size(185, 45)
        Me.TrackBarSuono.SmallChange = 0
        Me.TrackBarSuono.TabIndex = 38
        Me.TrackBarSuono.TickFrequency = 10
        Me.TrackBarSuono.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TrackBarSuono.Value = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gold
        Me.Label2.Location = New System.Drawing.Point(511, 282)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 23)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "Luminosità"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gold
        Me.Label3.Location = New System.Drawing.Point(487, 248)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(177, 23)
        Me.Label3.TabIndex = 42
        Me.Label3.Text = "Audio Windows"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gold
        Me.Label4.Location = New System.Drawing.Point(301, 181)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 20)
        Me.Label4.TabIndex = 57
        Me.Label4.Text = "Colore"
        '
        'BtnRosso
        '
        Me.BtnRosso.BackColor = System.Drawing.Color.Red
        Me.BtnRosso.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnRosso.Location = New System.Drawing.Point(295, 211)
        Me.BtnRosso.Name = "BtnRosso"
        Me.BtnRosso.Size = New System.Drawing.Size(35, 20)
        Me.BtnRosso.TabIndex = 56
        Me.BtnRosso.TabStop = False
        '
        'BtnBlu
        '
        Me.BtnBlu.BackColor = System.Drawing.Color.Blue
        Me.BtnBlu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnBlu.Location = New System.Drawing.Point(342, 211)
        Me.BtnBlu.Name = "BtnBlu"
        Me.BtnBlu.Size = New System.Drawing.Size(35, 20)
        Me.BtnBlu.TabIndex = 55
        Me.BtnBlu.TabStop = False
        '
        'BtnViola
        '
        Me.BtnViola.BackColor = System.Drawing.Color.Fuchsia
        Me.BtnViola.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnViola.Location = New System.Drawing.Point(295, 256)
        Me.BtnViola.Name = "BtnViola"
        Me.BtnViola.Size = New System.Drawing.Size(35, 20)
        Me.BtnViola.TabIndex = 54
        Me.BtnViola.TabStop = False
        '
        'BtnArcancio
        '
        Me.BtnArcancio.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnArcancio.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnArcancio.Location = New System.Drawing.Point(295, 300)
        Me.BtnArcancio.Name = "BtnArcancio"
        Me.BtnArcancio.Size = New System.Drawing.Size(35, 20)
        Me.BtnArcancio.TabIndex = 53
        Me.BtnArcancio.TabStop = False
        '
        'BtnAzzurro
        '
        Me.BtnAzzurro.BackColor = System.Drawing.Color.Aqua
        Me.BtnAzzurro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnAzzurro.Location = New System.Drawing.Point(342, 256)
        Me.BtnAzzurro.Name = "BtnAzzurro"
        Me.BtnAzzurro.Size = New System.Drawing.Size(35, 20)
        Me.BtnAzzurro.TabIndex = 52
        Me.BtnAzzurro.TabStop = False
        '
        'BtnVerde
        '
        Me.BtnVerde.BackColor = System.Drawing.Color.Lime
        Me.BtnVerde.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnVerde.Location = New System.Drawing.Point(342, 300)
        Me.BtnVerde.Name = "BtnVerde"
        Me.BtnVerde.Size = New System.Drawing.Size(35, 20)
        Me.BtnVerde.TabIndex = 51
        Me.BtnVerde.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.White
        Me.PictureBox13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox13.Location = New System.Drawing.Point(695, 106)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(35, 20)
        Me.PictureBox13.TabIndex = 50
        Me.PictureBox13.TabStop = False
        Me.PictureBox13.Visible = False
        '
        'BtnGiallo
        '
        Me.BtnGiallo.BackColor = System.Drawing.Color.Gold
        Me.BtnGiallo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnGiallo.Location = New System.Drawing.Point(317, 343)
        Me.BtnGiallo.Name = "BtnGiallo"
        Me.BtnGiallo.Size = New System.Drawing.Size(35, 20)
        Me.BtnGiallo.TabIndex = 49
        Me.BtnGiallo.TabStop = False
        '
        'BtnSmax
        '
        Me.BtnSmax.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BtnSmax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnSmax.FlatAppearance.BorderSize = 0
        Me.BtnSmax.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnSmax.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BtnSmax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSmax.Image = My.Resources.Resources.Icona_AudioMax
        Me.BtnSmax.Location = New System.Drawing.Point(672, 184)
        Me.BtnSmax.Name = "BtnSmax"
        Me.BtnSmax.Size = New System.Drawing.Size(45, 45)
        Me.BtnSmax.TabIndex = 40
        Me.BtnSmax.UseVisualStyleBackColor = False
        '
        'BtnSlow
        '
        Me.BtnSlow.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BtnSlow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnSlow.FlatAppearance.BorderSize = 0
        Me.BtnSlow.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnSlow.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BtnSlow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSlow.Image = My.Resources.Resources.Icona_AudioMin
        Me.BtnSlow.Location = New System.Drawing.Point(435, 184)
        Me.BtnSlow.Name = "BtnSlow"
        Me.BtnSlow.Size = New System.Drawing.Size(45, 45)
        Me.BtnSlow.TabIndex = 39
        Me.BtnSlow.UseVisualStyleBackColor = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Black
        Me.PictureBox6.Image = My.Resources.Resources.LOFF_1
        Me.PictureBox6.Location = New System.Drawing.Point(712, 0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(30, 79)
        Me.PictureBox6.TabIndex = 37
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Black
        Me.PictureBox5.Image = My.Resources.Resources.Logo_Arduino_Nano___icona_Mus
        Me.PictureBox5.Location = New System.Drawing.Point(358, 45)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(50, 110)
        Me.PictureBox5.TabIndex = 36
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Black
        Me.PictureBox4.Image = My.Resources.Resources.Sund2_0
        Me.PictureBox4.Location = New System.Drawing.Point(528, 59)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(53, 93)
        Me.PictureBox4.TabIndex = 35
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Black
        Me.PictureBox3.Image = My.Resources.Resources.Sund2_0
        Me.PictureBox3.Location = New System.Drawing.Point(167, 59)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(53, 93)
        Me.PictureBox3.TabIndex = 33
        Me.PictureBox3.TabStop = False
        '
        'BtnAudio_MOD
        '
        Me.BtnAudio_MOD.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BtnAudio_MOD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnAudio_MOD.FlatAppearance.BorderSize = 0
        Me.BtnAudio_MOD.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnAudio_MOD.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BtnAudio_MOD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAudio_MOD.Image = My.Resources.Resources.OnMus
        Me.BtnAudio_MOD.Location = New System.Drawing.Point(48, 210)
        Me.BtnAudio_MOD.Name = "BtnAudio_MOD"
        Me.BtnAudio_MOD.Size = New System.Drawing.Size(61, 61)
        Me.BtnAudio_MOD.TabIndex = 28
        Me.BtnAudio_MOD.UseVisualStyleBackColor = False
        '
        'BtnMaxL
        '
        Me.BtnMaxL.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BtnMaxL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMaxL.FlatAppearance.BorderSize = 0
        Me.BtnMaxL.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnMaxL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BtnMaxL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMaxL.Image = My.Resources.Resources.Luminositàico51
        Me.BtnMaxL.Location = New System.Drawing.Point(672, 329)
        Me.BtnMaxL.Name = "BtnMaxL"
        Me.BtnMaxL.Size = New System.Drawing.Size(45, 45)
        Me.BtnMaxL.TabIndex = 27
        Me.BtnMaxL.UseVisualStyleBackColor = False
        '
        'BtnLOWL
        '
        Me.BtnLOWL.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BtnLOWL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnLOWL.FlatAppearance.BorderSize = 0
        Me.BtnLOWL.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnLOWL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BtnLOWL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLOWL.Image = My.Resources.Resources.Luminositàico22
        Me.BtnLOWL.Location = New System.Drawing.Point(435, 329)
        Me.BtnLOWL.Name = "BtnLOWL"
        Me.BtnLOWL.Size = New System.Drawing.Size(45, 45)
        Me.BtnLOWL.TabIndex = 26
        Me.BtnLOWL.UseVisualStyleBackColor = False
        '
        'BtnRGB
        '
        Me.BtnRGB.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BtnRGB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnRGB.FlatAppearance.BorderSize = 0
        Me.BtnRGB.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnRGB.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BtnRGB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRGB.Image = My.Resources.Resources.RGB
        Me.BtnRGB.Location = New System.Drawing.Point(147, 310)
        Me.BtnRGB.Name = "BtnRGB"
        Me.BtnRGB.Size = New System.Drawing.Size(61, 61)
        Me.BtnRGB.TabIndex = 4
        Me.BtnRGB.UseVisualStyleBackColor = False
        '
        'BtnOFF
        '
        Me.BtnOFF.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BtnOFF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnOFF.FlatAppearance.BorderSize = 0
        Me.BtnOFF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnOFF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BtnOFF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnOFF.Image = My.Resources.Resources.OFFF
        Me.BtnOFF.Location = New System.Drawing.Point(147, 210)
        Me.BtnOFF.Name = "BtnOFF"
        Me.BtnOFF.Size = New System.Drawing.Size(61, 61)
        Me.BtnOFF.TabIndex = 3
        Me.BtnOFF.UseVisualStyleBackColor = False
        '
        'BtnLuceMod
        '
        Me.BtnLuceMod.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BtnLuceMod.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnLuceMod.FlatAppearance.BorderSize = 0
        Me.BtnLuceMod.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnLuceMod.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BtnLuceMod.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLuceMod.Image = My.Resources.Resources.TLa
        Me.BtnLuceMod.Location = New System.Drawing.Point(48, 310)
        Me.BtnLuceMod.Name = "BtnLuceMod"
        Me.BtnLuceMod.Size = New System.Drawing.Size(61, 61)
        Me.BtnLuceMod.TabIndex = 2
        Me.BtnLuceMod.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources._273043772004201_2
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(742, 159)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.GUI_Audio_V11
        Me.PictureBox1.Location = New System.Drawing.Point(0, 156)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(742, 240)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'GUI_Audio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(742, 396)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.BtnRosso)
        Me.Controls.Add(Me.BtnBlu)
        Me.Controls.Add(Me.BtnViola)
        Me.Controls.Add(Me.BtnArcancio)
        Me.Controls.Add(Me.BtnAzzurro)
        Me.Controls.Add(Me.BtnVerde)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.BtnGiallo)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BtnSmax)
        Me.Controls.Add(Me.BtnSlow)
        Me.Controls.Add(Me.TrackBarSuono)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.ColorBarID)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.InRGB_MOD)
        Me.Controls.Add(Me.InOFF)
        Me.Controls.Add(Me.InLuce)
        Me.Controls.Add(Me.BtnAudio_MOD)
        Me.Controls.Add(Me.BtnMaxL)
        Me.Controls.Add(Me.BtnLOWL)
        Me.Controls.Add(Me.Audio_Luminosità)
        Me.Controls.Add(Me.BtnRGB)
        Me.Controls.Add(Me.BtnOFF)
        Me.Controls.Add(Me.BtnLuceMod)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "GUI_Audio"
        Me.Text = "GestioneAudio"
        CType(Me.Audio_Luminosità, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarSuono, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnRosso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnViola, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnArcancio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnAzzurro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnVerde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnGiallo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents BtnLuceMod As Button
    Friend WithEvents BtnOFF As Button
    Friend WithEvents BtnRGB As Button
    Friend WithEvents Audio_Luminosità As TrackBar
    Friend WithEvents BtnLOWL As Button
    Friend WithEvents BtnMaxL As Button
    Friend WithEvents BtnAudio_MOD As Button
    Friend WithEvents InLuce As Label
    Friend WithEvents InOFF As Label
    Friend WithEvents InRGB_MOD As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents ColorBarID As Panel
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents Timer_GUI_Audio As Timer
    Friend WithEvents TrackBarSuono As TrackBar
    Friend WithEvents BtnSlow As Button
    Friend WithEvents BtnSmax As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents BtnGiallo As PictureBox
    Friend WithEvents PictureBox13 As PictureBox
    Friend WithEvents BtnVerde As PictureBox
    Friend WithEvents BtnAzzurro As PictureBox
    Friend WithEvents BtnArcancio As PictureBox
    Friend WithEvents BtnViola As PictureBox
    Friend WithEvents BtnBlu As PictureBox
    Friend WithEvents BtnRosso As PictureBox
    Friend WithEvents Label4 As Label
End Class
