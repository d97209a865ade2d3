<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GUI_Home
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GUI_Home))
        Me.Chiudi = New System.Windows.Forms.Button()
        Me.Nascondi = New System.Windows.Forms.Button()
        Me.Nome_app = New System.Windows.Forms.Label()
        Me.Stato = New System.Windows.Forms.Label()
        Me.COMns = New System.Windows.Forms.Label()
        Me.COMnn = New System.Windows.Forms.Label()
        Me.S_COM = New System.Windows.Forms.ComboBox()
        Me.Connessione = New System.Windows.Forms.PictureBox()
        Me.Ricarica = New System.Windows.Forms.PictureBox()
        Me.Disconnetti = New System.Windows.Forms.PictureBox()
        Me.info = New System.Windows.Forms.Label()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ID_Arduino = New System.Windows.Forms.Label()
        Me.ID_Nome_Arduino = New System.Windows.Forms.Label()
        Me.Arduino_img = New System.Windows.Forms.PictureBox()
        Me.Nome = New System.Windows.Forms.Label()
        Me.ID_SOC = New System.Windows.Forms.Label()
        Me.Cip = New System.Windows.Forms.Label()
        Me.Boot = New System.Windows.Forms.Label()
        Me.BtnAudio = New System.Windows.Forms.Button()
        Me.Dis2 = New System.Windows.Forms.Button()
        Me.BtnFan = New System.Windows.Forms.Button()
        Me.BtnHUB = New System.Windows.Forms.Button()
        Me.BtnHome = New System.Windows.Forms.Button()
        Me.InAudio = New System.Windows.Forms.PictureBox()
        Me.InBici = New System.Windows.Forms.PictureBox()
        Me.InFan = New System.Windows.Forms.PictureBox()
        Me.InHome = New System.Windows.Forms.PictureBox()
        Me.PanelHome = New System.Windows.Forms.Panel()
        Me.VeersioneAPP = New System.Windows.Forms.Label()
        Me.By = New System.Windows.Forms.Label()
        Me.Btn_Info = New System.Windows.Forms.Button()
        Me.TimerCarica = New System.Windows.Forms.Timer(Me.components)
        Me.VerL = New System.Windows.Forms.Label()
        Me.VerID = New System.Windows.Forms.Label()
        Me.Avviso = New System.Windows.Forms.Label()
        Me.TimerAnimazioni = New System.Windows.Forms.Timer(Me.components)
        CType(Me.Connessione, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ricarica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Disconnetti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Arduino_img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InAudio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InBici, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InFan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InHome, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Chiudi
        '
        Me.Chiudi.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Chiudi.BackColor = System.Drawing.Color.Transparent
        Me.Chiudi.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chiudi.FlatAppearance.BorderSize = 0
        Me.Chiudi.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Chiudi.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Chiudi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chiudi.ForeColor = System.Drawing.Color.Transparent
        Me.Chiudi.Image = My.Resources.Resources.xx
        Me.Chiudi.Location = New System.Drawing.Point(855, 8)
        Me.Chiudi.Name = "Chiudi"
        Me.Chiudi.Size = New System.Drawing.Size(30, 30)
        Me.Chiudi.TabIndex = 0
        Me.Chiudi.UseVisualStyleBackColor = False
        '
        'Nascondi
        '
        Me.Nascondi.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Nascondi.BackColor = System.Drawing.Color.Transparent
        Me.Nascondi.Cursor = System.Windows.Forms.Cursors.Default
        Me.Nascondi.FlatAppearance.BorderSize = 0
        Me.Nascondi.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Nascondi.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Nascondi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Nascondi.ForeColor = System.Drawing.Color.Transparent
        Me.Nascondi.Image = My.Resources.Resources.kk
        Me.Nascondi.Location = New System.Drawing.Point(810, 7)
        Me.Nascondi.Name = "Nascondi"
        Me.Nascondi.Size = New System.Drawing.Size(30, 30)
        Me.Nascondi.TabIndex = 1
        Me.Nascondi.UseVisualStyleBackColor = False
        '
        'Nome_app
        '
        Me.Nome_app.AutoSize = True
        Me.Nome_app.BackColor = System.Drawing.Color.Transparent
        Me.Nome_app.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nome_app.ForeColor = System.Drawing.Color.Gold
        Me.Nome_app.Location = New System.Drawing.Point(91, 9)
        Me.Nome_app.Name = "Nome_app"
        Me.Nome_app.Size = New System.Drawing.Size(133, 23)
        Me.Nome_app.TabIndex = 2
        Me.Nome_app.Text = "ArduCenter"
        '
        'Stato
        '
        Me.Stato.AutoSize = True
        Me.Stato.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Stato.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stato.ForeColor = System.Drawing.Color.Gold
        Me.Stato.Location = New System.Drawing.Point(174, 373)
        Me.Stato.Name = "Stato"
        Me.Stato.Size = New System.Drawing.Size(171, 18)
        Me.Stato.TabIndex = 3
        Me.Stato.Text = "Stato Connessione"
        '
        'COMns
        '
        Me.COMns.AutoSize = True
        Me.COMns.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.COMns.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COMns.ForeColor = System.Drawing.Color.Gold
        Me.COMns.Location = New System.Drawing.Point(187, 96)
        Me.COMns.Name = "COMns"
        Me.COMns.Size = New System.Drawing.Size(294, 18)
        Me.COMns.TabIndex = 4
        Me.COMns.Text = "Selezione Porta Seriale [COM:N]"
        '
        'COMnn
        '
        Me.COMnn.AutoSize = True
        Me.COMnn.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.COMnn.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COMnn.ForeColor = System.Drawing.Color.White
        Me.COMnn.Location = New System.Drawing.Point(239, 125)
        Me.COMnn.Name = "COMnn"
        Me.COMnn.Size = New System.Drawing.Size(195, 16)
        Me.COMnn.TabIndex = 5
        Me.COMnn.Text = " Porte COM [Compantibili]"
        '
        'S_COM
        '
        Me.S_COM.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.S_COM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.S_COM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_COM.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S_COM.ForeColor = System.Drawing.Color.White
        Me.S_COM.FormattingEnabled = True
        Me.S_COM.ItemHeight = 16
        Me.S_COM.Location = New System.Drawing.Point(284, 153)
        Me.S_COM.Name = "S_COM"
        Me.S_COM.Size = New System.Drawing.Size(105, 24)
        Me.S_COM.TabIndex = 6
        '
        'Connessione
        '
        Me.Connessione.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Connessione.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Connessione.Image = My.Resources.Resources.ONUSB1
        Me.Connessione.Location = New System.Drawing.Point(156, 252)
        Me.Connessione.Name = "Connessione"
        Me.Connessione.Size = New System.Drawing.Size(80, 80)
        Me.Connessione.TabIndex = 7
        Me.Connessione.TabStop = False
        '
        'Ricarica
        '
        Me.Ricarica.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Ricarica.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ricarica.Image = My.Resources.Resources.Ricarica2
        Me.Ricarica.Location = New System.Drawing.Point(293, 252)
        Me.Ricarica.Name = "Ricarica"
        Me.Ricarica.Size = New System.Drawing.Size(80, 80)
        Me.Ricarica.TabIndex = 8
        Me.Ricarica.TabStop = False
        '
        'Disconnetti
        '
        Me.Disconnetti.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Disconnetti.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Disconnetti.Enabled = False
        Me.Disconnetti.Image = My.Resources.Resources.OFF_USBDis
        Me.Disconnetti.Location = New System.Drawing.Point(429, 252)
        Me.Disconnetti.Name = "Disconnetti"
        Me.Disconnetti.Size = New System.Drawing.Size(80, 80)
        Me.Disconnetti.TabIndex = 9
        Me.Disconnetti.TabStop = False
        '
        'info
        '
        Me.info.AutoSize = True
        Me.info.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.info.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info.ForeColor = System.Drawing.Color.Red
        Me.info.Location = New System.Drawing.Point(186, 404)
        Me.info.Name = "info"
        Me.info.Size = New System.Drawing.Size(144, 23)
        Me.info.TabIndex = 10
        Me.info.Text = "Disconnesso"
        Me.info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'ID_Arduino
        '
        Me.ID_Arduino.AutoSize = True
        Me.ID_Arduino.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.ID_Arduino.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ID_Arduino.ForeColor = System.Drawing.Color.Gold
        Me.ID_Arduino.Location = New System.Drawing.Point(640, 96)
        Me.ID_Arduino.Name = "ID_Arduino"
        Me.ID_Arduino.Size = New System.Drawing.Size(149, 18)
        Me.ID_Arduino.TabIndex = 11
        Me.ID_Arduino.Text = "Dettagli Arduino"
        '
        'ID_Nome_Arduino
        '
        Me.ID_Nome_Arduino.AutoSize = True
        Me.ID_Nome_Arduino.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.ID_Nome_Arduino.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ID_Nome_Arduino.ForeColor = System.Drawing.Color.White
        Me.ID_Nome_Arduino.Location = New System.Drawing.Point(606, 145)
        Me.ID_Nome_Arduino.Name = "ID_Nome_Arduino"
        Me.ID_Nome_Arduino.Size = New System.Drawing.Size(129, 18)
        Me.ID_Nome_Arduino.TabIndex = 12
        Me.ID_Nome_Arduino.Text = "Tipo di Arduino"
        Me.ID_Nome_Arduino.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Arduino_img
        '
        Me.Arduino_img.BackColor = System.Drawing.Color.Transparent
        Me.Arduino_img.Image = My.Resources.Resources.USBard
        Me.Arduino_img.Location = New System.Drawing.Point(735, 117)
        Me.Arduino_img.Name = "Arduino_img"
        Me.Arduino_img.Size = New System.Drawing.Size(100, 220)
        Me.Arduino_img.TabIndex = 13
        Me.Arduino_img.TabStop = False
        '
        'Nome
        '
        Me.Nome.AutoSize = True
        Me.Nome.BackColor = System.Drawing.Color.Transparent
        Me.Nome.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Nome.Location = New System.Drawing.Point(614, 177)
        Me.Nome.Name = "Nome"
        Me.Nome.Size = New System.Drawing.Size(115, 18)
        Me.Nome.TabIndex = 14
        Me.Nome.Text = "------NC------"
        Me.Nome.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ID_SOC
        '
        Me.ID_SOC.AutoSize = True
        Me.ID_SOC.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.ID_SOC.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ID_SOC.ForeColor = System.Drawing.Color.White
        Me.ID_SOC.Location = New System.Drawing.Point(646, 228)
        Me.ID_SOC.Name = "ID_SOC"
        Me.ID_SOC.Size = New System.Drawing.Size(48, 23)
        Me.ID_SOC.TabIndex = 15
        Me.ID_SOC.Text = "Soc"
        '
        'Cip
        '
        Me.Cip.AutoSize = True
        Me.Cip.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Cip.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cip.ForeColor = System.Drawing.Color.Red
        Me.Cip.Location = New System.Drawing.Point(613, 266)
        Me.Cip.Name = "Cip"
        Me.Cip.Size = New System.Drawing.Size(115, 18)
        Me.Cip.TabIndex = 16
        Me.Cip.Text = "------NC------"
        Me.Cip.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Boot
        '
        Me.Boot.AutoSize = True
        Me.Boot.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Boot.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Boot.ForeColor = System.Drawing.Color.Red
        Me.Boot.Location = New System.Drawing.Point(606, 298)
        Me.Boot.Name = "Boot"
        Me.Boot.Size = New System.Drawing.Size(129, 18)
        Me.Boot.TabIndex = 17
        Me.Boot.Text = "-------NC-------"
        Me.Boot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnAudio
        '
        Me.BtnAudio.BackColor = System.Drawing.Color.Transparent
        Me.BtnAudio.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnAudio.Enabled = False
        Me.BtnAudio.FlatAppearance.BorderSize = 0
        Me.BtnAudio.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnAudio.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnAudio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAudio.Image = My.Resources.Resources.musclk
        Me.BtnAudio.Location = New System.Drawing.Point(28, 230)
        Me.BtnAudio.Name = "BtnAudio"
        Me.BtnAudio.Size = New System.Drawing.Size(61, 61)
        Me.BtnAudio.TabIndex = 18
        Me.BtnAudio.UseVisualStyleBackColor = False
        '
        'Dis2
        '
        Me.Dis2.BackColor = System.Drawing.Color.Transparent
        Me.Dis2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Dis2.Enabled = False
        Me.Dis2.FlatAppearance.BorderSize = 0
        Me.Dis2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Dis2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Dis2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Dis2.Image = My.Resources.Resources.OFFUSBick
        Me.Dis2.Location = New System.Drawing.Point(38, 423)
        Me.Dis2.Name = "Dis2"
        Me.Dis2.Size = New System.Drawing.Size(41, 41)
        Me.Dis2.TabIndex = 19
        Me.Dis2.UseVisualStyleBackColor = False
        '
        'BtnFan
        '
        Me.BtnFan.BackColor = System.Drawing.Color.Transparent
        Me.BtnFan.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnFan.Enabled = False
        Me.BtnFan.FlatAppearance.BorderSize = 0
        Me.BtnFan.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnFan.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnFan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnFan.Image = My.Resources.Resources.RGBFan
        Me.BtnFan.Location = New System.Drawing.Point(28, 331)
        Me.BtnFan.Name = "BtnFan"
        Me.BtnFan.Size = New System.Drawing.Size(61, 61)
        Me.BtnFan.TabIndex = 20
        Me.BtnFan.UseVisualStyleBackColor = False
        '
        'BtnHUB
        '
        Me.BtnHUB.BackColor = System.Drawing.Color.Transparent
        Me.BtnHUB.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnHUB.Enabled = False
        Me.BtnHUB.FlatAppearance.BorderSize = 0
        Me.BtnHUB.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnHUB.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnHUB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnHUB.Image = My.Resources.Resources.IconaHubStruments1
        Me.BtnHUB.Location = New System.Drawing.Point(29, 135)
        Me.BtnHUB.Name = "BtnHUB"
        Me.BtnHUB.Size = New System.Drawing.Size(61, 61)
        Me.BtnHUB.TabIndex = 21
        Me.BtnHUB.UseVisualStyleBackColor = False
        '
        'BtnHome
        '
        Me.BtnHome.BackColor = System.Drawing.Color.Transparent
        Me.BtnHome.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnHome.FlatAppearance.BorderSize = 0
        Me.BtnHome.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnHome.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnHome.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnHome.Image = My.Resources.Resources.Indietro
        Me.BtnHome.Location = New System.Drawing.Point(47, 68)
        Me.BtnHome.Name = "BtnHome"
        Me.BtnHome.Size = New System.Drawing.Size(31, 31)
        Me.BtnHome.TabIndex = 22
        Me.BtnHome.UseVisualStyleBackColor = False
        '
        'InAudio
        '
        Me.InAudio.BackColor = System.Drawing.Color.Gold
        Me.InAudio.Location = New System.Drawing.Point(0, 230)
        Me.InAudio.Name = "InAudio"
        Me.InAudio.Size = New System.Drawing.Size(6, 61)
        Me.InAudio.TabIndex = 23
        Me.InAudio.TabStop = False
        Me.InAudio.Visible = False
        '
        'InBici
        '
        Me.InBici.BackColor = System.Drawing.Color.Gold
        Me.InBici.Location = New System.Drawing.Point(0, 135)
        Me.InBici.Name = "InBici"
        Me.InBici.Size = New System.Drawing.Size(6, 61)
        Me.InBici.TabIndex = 24
        Me.InBici.TabStop = False
        Me.InBici.Visible = False
        '
        'InFan
        '
        Me.InFan.BackColor = System.Drawing.Color.Gold
        Me.InFan.Location = New System.Drawing.Point(0, 331)
        Me.InFan.Name = "InFan"
        Me.InFan.Size = New System.Drawing.Size(6, 61)
        Me.InFan.TabIndex = 25
        Me.InFan.TabStop = False
        Me.InFan.Visible = False
        '
        'InHome
        '
        Me.InHome.BackColor = System.Drawing.Color.Gold
        Me.InHome.Location = New System.Drawing.Point(0, 68)
        Me.InHome.Name = "InHome"
        Me.InHome.Size = New System.Drawing.Size(6, 31)
        Me.InHome.TabIndex = 26
        Me.InHome.TabStop = False
        '
        'PanelHome
        '
        Me.PanelHome.AllowDrop = True
        Me.PanelHome.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PanelHome.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PanelHome.Location = New System.Drawing.Point(120, 68)
        Me.PanelHome.Name = "PanelHome"
        Me.PanelHome.Size = New System.Drawing.Size(742, 396)
        Me.PanelHome.TabIndex = 28
        Me.PanelHome.Visible = False
        '
        'VeersioneAPP
        '
        Me.VeersioneAPP.AutoSize = True
        Me.VeersioneAPP.BackColor = System.Drawing.Color.Transparent
        Me.VeersioneAPP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VeersioneAPP.Font = New System.Drawing.Font("Verdana", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VeersioneAPP.ForeColor = System.Drawing.Color.Goldenrod
        Me.VeersioneAPP.Location = New System.Drawing.Point(315, 472)
        Me.VeersioneAPP.Name = "VeersioneAPP"
        Me.VeersioneAPP.Size = New System.Drawing.Size(289, 46)
        Me.VeersioneAPP.TabIndex = 15
        Me.VeersioneAPP.Text = "Software Versione Relase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'By
        '
        Me.By.AutoSize = True
        Me.By.BackColor = System.Drawing.Color.Transparent
        Me.By.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.By.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.By.ForeColor = System.Drawing.Color.Lime
        Me.By.Location = New System.Drawing.Point(748, 444)
        Me.By.Name = "By"
        Me.By.Size = New System.Drawing.Size(112, 18)
        Me.By.TabIndex = 29
        Me.By.Text = "DevStudio"
        '
        'Btn_Info
        '
        Me.Btn_Info.BackColor = System.Drawing.Color.Black
        Me.Btn_Info.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Info.FlatAppearance.BorderSize = 0
        Me.Btn_Info.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Btn_Info.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Btn_Info.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Info.Image = My.Resources.Resources.Icon21
        Me.Btn_Info.Location = New System.Drawing.Point(30, 15)
        Me.Btn_Info.Name = "Btn_Info"
        Me.Btn_Info.Size = New System.Drawing.Size(65, 41)
        Me.Btn_Info.TabIndex = 30
        Me.Btn_Info.UseVisualStyleBackColor = False
        '
        'TimerCarica
        '
        Me.TimerCarica.Interval = 200
        '
        'VerL
        '
        Me.VerL.AutoSize = True
        Me.VerL.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.VerL.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VerL.ForeColor = System.Drawing.Color.Gold
        Me.VerL.Location = New System.Drawing.Point(472, 373)
        Me.VerL.Name = "VerL"
        Me.VerL.Size = New System.Drawing.Size(247, 18)
        Me.VerL.TabIndex = 31
        Me.VerL.Text = "Versione Firmware Arduino"
        '
        'VerID
        '
        Me.VerID.AutoSize = True
        Me.VerID.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.VerID.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VerID.ForeColor = System.Drawing.Color.Gold
        Me.VerID.Location = New System.Drawing.Point(551, 404)
        Me.VerID.Name = "VerID"
        Me.VerID.Size = New System.Drawing.Size(94, 23)
        Me.VerID.TabIndex = 32
        Me.VerID.Text = "---NC---"
        '
        'Avviso
        '
        Me.Avviso.AutoSize = True
        Me.Avviso.BackColor = System.Drawing.Color.Transparent
        Me.Avviso.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Avviso.Font = New System.Drawing.Font("Verdana", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Avviso.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Avviso.Location = New System.Drawing.Point(111, 45)
        Me.Avviso.Name = "Avviso"
        Me.Avviso.Size = New System.Drawing.Size(756, 23)
        Me.Avviso.TabIndex = 33
        Me.Avviso.Text = "ATTENZIONE prima di connettersi, Aggiornare il Firmware di Arduino"
        Me.Avviso.Visible = False
        '
        'TimerAnimazioni
        '
        '
        'GUI_Home
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources.Home2_6_1
        Me.ClientSize = New System.Drawing.Size(900, 500)
        Me.Controls.Add(Me.PanelHome)
        Me.Controls.Add(Me.Btn_Info)
        Me.Controls.Add(Me.Nome_app)
        Me.Controls.Add(Me.Avviso)
        Me.Controls.Add(Me.VeersioneAPP)
        Me.Controls.Add(Me.InHome)
        Me.Controls.Add(Me.InFan)
        Me.Controls.Add(Me.InBici)
        Me.Controls.Add(Me.InAudio)
        Me.Controls.Add(Me.BtnHome)
        Me.Controls.Add(Me.BtnHUB)
        Me.Controls.Add(Me.BtnFan)
        Me.Controls.Add(Me.Dis2)
        Me.Controls.Add(Me.BtnAudio)
        Me.Controls.Add(Me.Boot)
        Me.Controls.Add(Me.Cip)
        Me.Controls.Add(Me.ID_SOC)
        Me.Controls.Add(Me.Nome)
        Me.Controls.Add(Me.Arduino_img)
        Me.Controls.Add(Me.ID_Nome_Arduino)
        Me.Controls.Add(Me.ID_Arduino)
        Me.Controls.Add(Me.info)
        Me.Controls.Add(Me.Disconnetti)
        Me.Controls.Add(Me.Ricarica)
        Me.Controls.Add(Me.Connessione)
        Me.Controls.Add(Me.S_COM)
        Me.Controls.Add(Me.COMnn)
        Me.Controls.Add(Me.COMns)
        Me.Controls.Add(Me.Stato)
        Me.Controls.Add(Me.Nascondi)
        Me.Controls.Add(Me.Chiudi)
        Me.Controls.Add(Me.By)
        Me.Controls.Add(Me.VerID)
        Me.Controls.Add(Me.VerL)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "GUI_Home"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ArduCenter"
        CType(Me.Connessione, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ricarica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Disconnetti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Arduino_img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InAudio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InBici, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InFan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InHome, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Chiudi As Button
    Friend WithEvents Nascondi As Button
    Friend WithEvents Nome_app As Label
    Friend WithEvents Stato As Label
    Friend WithEvents COMns As Label
    Friend WithEvents COMnn As Label
    Friend WithEvents S_COM As ComboBox
    Friend WithEvents Connessione As PictureBox
    Friend WithEvents Ricarica As PictureBox
    Friend WithEvents Disconnetti As PictureBox
    Friend WithEvents info As Label
    Friend WithEvents SerialPort1 As IO.Ports.SerialPort
    Friend WithEvents Timer1 As Timer
    Friend WithEvents ID_Arduino As Label
    Friend WithEvents ID_Nome_Arduino As Label
    Friend WithEvents Arduino_img As PictureBox
    Friend WithEvents Nome As Label
    Friend WithEvents ID_SOC As Label
    Friend WithEvents Cip As Label
    Friend WithEvents Boot As Label
    Friend WithEvents BtnAudio As Button
    Friend WithEvents Dis2 As Button
    Friend WithEvents BtnFan As Button
    Friend WithEvents BtnHUB As Button
    Friend WithEvents BtnHome As Button
    Friend WithEvents InAudio As PictureBox
    Friend WithEvents InBici As PictureBox
    Friend WithEvents InFan As PictureBox
    Friend WithEvents InHome As PictureBox
    Friend WithEvents PanelHome As Panel
    Friend WithEvents By As Label
    Friend WithEvents VeersioneAPP As Label
    Friend WithEvents Btn_Info As Button
    Friend WithEvents TimerCarica As Timer
    Friend WithEvents VerL As Label
    Friend WithEvents VerID As Label
    Friend WithEvents Avviso As Label
    Friend WithEvents TimerAnimazioni As Timer
End Class
