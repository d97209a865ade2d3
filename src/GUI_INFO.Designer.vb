<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GUI_INFO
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
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GUI_INFO))
        Me.Dati_Seriale = New System.Windows.Forms.Label
        Me.InfoVersione = New System.Windows.Forms.Label
        Me.Logo = New System.Windows.Forms.PictureBox
        Me.TXTINFO = New System.Windows.Forms.Label
        Me.LabelCanale = New System.Windows.Forms.Label
        Me.ListaAggornamenti = New System.Windows.Forms.ListBox
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Dati_Seriale
        '
        Me.Dati_Seriale.AutoSize = True
        Me.Dati_Seriale.BackColor = System.Drawing.Color.Transparent
        Me.Dati_Seriale.Font = New System.Drawing.Font("Verdana", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dati_Seriale.ForeColor = System.Drawing.Color.Gold
        Me.Dati_Seriale.Location = New System.Drawing.Point(55, 320)
        Me.Dati_Seriale.Name = "Dati_Seriale"
        Me.Dati_Seriale.Size = New System.Drawing.Size(589, 42)
        Me.Dati_Seriale.TabIndex = 0
        Me.Dati_Seriale.Text = "Lettura dati seriali di arduino"
        '
        'InfoVersione
        '
        Me.InfoVersione.AutoSize = True
        Me.InfoVersione.BackColor = System.Drawing.Color.Transparent
        Me.InfoVersione.Font = New System.Drawing.Font("Verdana", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoVersione.ForeColor = System.Drawing.Color.Gold
        Me.InfoVersione.Location = New System.Drawing.Point(40, 155)
        Me.InfoVersione.Name = "InfoVersione"
        Me.InfoVersione.Size = New System.Drawing.Size(359, 105)
        Me.InfoVersione.TabIndex = 1
        Me.InfoVersione.Text = "   Versione corrente" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Release 1.2.7 RV " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ri" & _
            "lasciato il 24.05.21"
        '
        'Logo
        '
        Me.Logo.BackColor = System.Drawing.Color.Transparent
        Me.Logo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Logo.Image = My.Resources.Resources.Icona_YoutubeBMP
        Me.Logo.Location = New System.Drawing.Point(146, 24)
        Me.Logo.Name = "Logo"
        Me.Logo.Size = New System.Drawing.Size(150, 121)
        Me.Logo.TabIndex = 2
        Me.Logo.TabStop = False
        '
        'TXTINFO
        '
        Me.TXTINFO.AutoSize = True
        Me.TXTINFO.BackColor = System.Drawing.Color.Transparent
        Me.TXTINFO.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTINFO.ForeColor = System.Drawing.Color.Gold
        Me.TXTINFO.Location = New System.Drawing.Point(436, 24)
        Me.TXTINFO.Name = "TXTINFO"
        Me.TXTINFO.Size = New System.Drawing.Size(272, 23)
        Me.TXTINFO.TabIndex = 4
        Me.TXTINFO.Text = "Aggiornamenti Versione"
        '
        'LabelCanale
        '
        Me.LabelCanale.AutoSize = True
        Me.LabelCanale.BackColor = System.Drawing.Color.Transparent
        Me.LabelCanale.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCanale.ForeColor = System.Drawing.Color.Gold
        Me.LabelCanale.Location = New System.Drawing.Point(125, 25)
        Me.LabelCanale.Name = "LabelCanale"
        Me.LabelCanale.Size = New System.Drawing.Size(200, 25)
        Me.LabelCanale.TabIndex = 5
        Me.LabelCanale.Text = "Canale YouTube"
        '
        'ListaAggornamenti
        '
        Me.ListaAggornamenti.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ListaAggornamenti.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListaAggornamenti.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListaAggornamenti.ForeColor = System.Drawing.Color.Brown
        Me.ListaAggornamenti.FormattingEnabled = True
        Me.ListaAggornamenti.ItemHeight = 18
        Me.ListaAggornamenti.Location = New System.Drawing.Point(430, 60)
        Me.ListaAggornamenti.Name = "ListaAggornamenti"
        Me.ListaAggornamenti.Size = New System.Drawing.Size(281, 216)
        Me.ListaAggornamenti.TabIndex = 6
        '
        'GUI_INFO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.InfoGUI
        Me.ClientSize = New System.Drawing.Size(742, 396)
        Me.Controls.Add(Me.ListaAggornamenti)
        Me.Controls.Add(Me.LabelCanale)
        Me.Controls.Add(Me.TXTINFO)
        Me.Controls.Add(Me.Logo)
        Me.Controls.Add(Me.InfoVersione)
        Me.Controls.Add(Me.Dati_Seriale)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "GUI_INFO"
        Me.Text = "GUI_INFO"
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Dati_Seriale As System.Windows.Forms.Label
    Friend WithEvents InfoVersione As System.Windows.Forms.Label
    Friend WithEvents Logo As System.Windows.Forms.PictureBox
    Friend WithEvents TXTINFO As System.Windows.Forms.Label
    Friend WithEvents LabelCanale As System.Windows.Forms.Label
    Friend WithEvents ListaAggornamenti As System.Windows.Forms.ListBox
End Class
