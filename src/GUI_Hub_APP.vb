Public Class GUI_Hub_APP
    Private Sub GUI_Hub_APP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' GUI_Home and GUI_Multimetro are used as default form instances, so the windows already open
    ''' change, not new copies.
    ''' </summary>
    Private Sub BtnMultimetro_Click(sender As Object, e As EventArgs) Handles BtnMultimetro.Click
        ' Rendere visibile il pannello home
        GUI_Home.PanelHome.Visible = True
        ' Caricamento elementi home
        GUI_Home.SwitchPannel(GUI_Multimetro)

        ' Action animation
        GUI_Home.InBici.BackColor = Color.DarkGoldenrod
    End Sub
End Class
