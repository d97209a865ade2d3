<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class GUI_Hub_APP
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GUI_Hub_APP))
        Me.BtnMultimetro = New System.Windows.Forms.Button
        Me.lb_Multimetro = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'BtnMultimetro
        '
        Me.BtnMultimetro.BackColor = System.Drawing.Color.Transparent
        Me.BtnMultimetro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMultimetro.FlatAppearance.BorderSize = 0
        Me.BtnMultimetro.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnMultimetro.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnMultimetro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMultimetro.Image = My.Resources.Resources.MultIxon
        Me.BtnMultimetro.Location = New System.Drawing.Point(41, 55)
        Me.BtnMultimetro.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnMultimetro.Name = "BtnMultimetro"
        Me.BtnMultimetro.Size = New System.Drawing.Size(142, 142)
        Me.BtnMultimetro.TabIndex = 19
        Me.BtnMultimetro.UseVisualStyleBackColor = False
        '
        'lb_Multimetro
        '
        Me.lb_Multimetro.AutoSize = True
        Me.lb_Multimetro.BackColor = System.Drawing.Color.Transparent
        Me.lb_Multimetro.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Multimetro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lb_Multimetro.Location = New System.Drawing.Point(33, 23)
        Me.lb_Multimetro.Name = "lb_Multimetro"
        Me.lb_Multimetro.Size = New System.Drawing.Size(160, 29)
        Me.lb_Multimetro.TabIndex = 20
        Me.lb_Multimetro.Text = "Multimetro"
        '
        'GUI_Hub_APP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources.FinestraGUI_HUB_2_0v
        Me.ClientSize = New System.Drawing.Size(742, 396)
        Me.Controls.Add(Me.lb_Multimetro)
        Me.Controls.Add(Me.BtnMultimetro)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "GUI_Hub_APP"
        Me.Text = "GestionePRO"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnMultimetro As System.Windows.Forms.Button
    Friend WithEvents lb_Multimetro As System.Windows.Forms.Label
End Class
