<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GUI_Multimetro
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
    'Può essere modificata in Progettazione Form.
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BtnOmetro = New System.Windows.Forms.Button()
        Me.BtnVoltmetro = New System.Windows.Forms.Button()
        Me.BtnCapacimetro = New System.Windows.Forms.Button()
        Me.lnOmetro = New System.Windows.Forms.Label()
        Me.SerialDataMultimetro = New System.Windows.Forms.Label()
        Me.lnVoltmetro = New System.Windows.Forms.Label()
        Me.lnCapacimetro = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'BtnOmetro
        '
        Me.BtnOmetro.AutoSize = True
        Me.BtnOmetro.BackColor = System.Drawing.Color.Transparent
        Me.BtnOmetro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnOmetro.FlatAppearance.BorderSize = 0
        Me.BtnOmetro.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnOmetro.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnOmetro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnOmetro.Image = My.Resources.Resources.IconOmetro
        Me.BtnOmetro.Location = New System.Drawing.Point(32, 22)
        Me.BtnOmetro.Name = "BtnOmetro"
        Me.BtnOmetro.Size = New System.Drawing.Size(96, 96)
        Me.BtnOmetro.TabIndex = 22
        Me.BtnOmetro.UseVisualStyleBackColor = False
        '
        'BtnVoltmetro
        '
        Me.BtnVoltmetro.AutoSize = True
        Me.BtnVoltmetro.BackColor = System.Drawing.Color.Transparent
        Me.BtnVoltmetro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnVoltmetro.FlatAppearance.BorderSize = 0
        Me.BtnVoltmetro.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnVoltmetro.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnVoltmetro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnVoltmetro.Image = My.Resources.Resources.IconVoltmetroo
        Me.BtnVoltmetro.Location = New System.Drawing.Point(32, 150)
        Me.BtnVoltmetro.Name = "BtnVoltmetro"
        Me.BtnVoltmetro.Size = New System.Drawing.Size(96, 96)
        Me.BtnVoltmetro.TabIndex = 23
        Me.BtnVoltmetro.UseVisualStyleBackColor = False
        '
        'BtnCapacimetro
        '
        Me.BtnCapacimetro.AutoSize = True
        Me.BtnCapacimetro.BackColor = System.Drawing.Color.Transparent
        Me.BtnCapacimetro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCapacimetro.FlatAppearance.BorderSize = 0
        Me.BtnCapacimetro.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnCapacimetro.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnCapacimetro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCapacimetro.Image = My.Resources.Resources.IconCondensatore
        Me.BtnCapacimetro.Location = New System.Drawing.Point(32, 277)
        Me.BtnCapacimetro.Name = "BtnCapacimetro"
        Me.BtnCapacimetro.Size = New System.Drawing.Size(96, 96)
        Me.BtnCapacimetro.TabIndex = 24
        Me.BtnCapacimetro.UseVisualStyleBackColor = False
        '
        'lnOmetro
        '
        Me.lnOmetro.AutoSize = True
        Me.lnOmetro.BackColor = System.Drawing.Color.Transparent
        Me.lnOmetro.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnOmetro.ForeColor = System.Drawing.Color.Gold
        Me.lnOmetro.Location = New System.Drawing.Point(106, 20)
        Me.lnOmetro.Name = "lnOmetro"
        Me.lnOmetro.Size = New System.Drawing.Size(312, 100)
        Me.lnOmetro.TabIndex = 25
        Me.lnOmetro.Text = "                Ometro" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        Misura Resistenze " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "         da 0 a 100k ohm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   Valore letto non preciso"
        '
        'SerialDataMultimetro
        '
        Me.SerialDataMultimetro.AutoSize = True
        Me.SerialDataMultimetro.BackColor = System.Drawing.Color.Transparent
        Me.SerialDataMultimetro.Font = New System.Drawing.Font("Verdana", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerialDataMultimetro.ForeColor = System.Drawing.Color.Gold
        Me.SerialDataMultimetro.Location = New System.Drawing.Point(467, 46)
        Me.SerialDataMultimetro.Name = "SerialDataMultimetro"
        Me.SerialDataMultimetro.Size = New System.Drawing.Size(252, 45)
        Me.SerialDataMultimetro.TabIndex = 26
        Me.SerialDataMultimetro.Text = "0000.00 uF"
        '
        'lnVoltmetro
        '
        Me.lnVoltmetro.AutoSize = True
        Me.lnVoltmetro.BackColor = System.Drawing.Color.Transparent
        Me.lnVoltmetro.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnVoltmetro.ForeColor = System.Drawing.Color.Gold
        Me.lnVoltmetro.Location = New System.Drawing.Point(106, 149)
        Me.lnVoltmetro.Name = "lnVoltmetro"
        Me.lnVoltmetro.Size = New System.Drawing.Size(312, 100)
        Me.lnVoltmetro.TabIndex = 27
        Me.lnVoltmetro.Text = "              Voltmetro" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "         Misura Tensione" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          da 0 a 25 Volt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   Valore letto non precis" &
    "o"
        '
        'lnCapacimetro
        '
        Me.lnCapacimetro.AutoSize = True
        Me.lnCapacimetro.BackColor = System.Drawing.Color.Transparent
        Me.lnCapacimetro.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnCapacimetro.ForeColor = System.Drawing.Color.Gold
        Me.lnCapacimetro.Location = New System.Drawing.Point(106, 273)
        Me.lnCapacimetro.Name = "lnCapacimetro"
        Me.lnCapacimetro.Size = New System.Drawing.Size(312, 100)
        Me.lnCapacimetro.TabIndex = 28
        Me.lnCapacimetro.Text = "           Capacimetro" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        Misura Capacità" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       da 0uF a 10000 uF" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   Valore l" &
    "etto non preciso"
        '
        'GUI_Multimetro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BackgroundImage = My.Resources.Resources.FinestraGUI_Multimetro1
        Me.ClientSize = New System.Drawing.Size(742, 396)
        Me.Controls.Add(Me.BtnCapacimetro)
        Me.Controls.Add(Me.lnCapacimetro)
        Me.Controls.Add(Me.BtnVoltmetro)
        Me.Controls.Add(Me.lnVoltmetro)
        Me.Controls.Add(Me.SerialDataMultimetro)
        Me.Controls.Add(Me.BtnOmetro)
        Me.Controls.Add(Me.lnOmetro)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "GUI_Multimetro"
        Me.Text = "GUI_Multimetro"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BtnOmetro As Button
    Friend WithEvents BtnVoltmetro As Button
    Friend WithEvents BtnCapacimetro As Button
    Friend WithEvents lnOmetro As Label
    Friend WithEvents SerialDataMultimetro As Label
    Friend WithEvents lnVoltmetro As Label
    Friend WithEvents lnCapacimetro As Label
End Class
