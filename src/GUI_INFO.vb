' Loading the form fills the ListaAggornamenti list box with a fixed run of release-note lines,
' one string per item, and clicking Logo opens a web address through Process.Start; the two
' handlers share no state.
Imports System.Diagnostics
Public Class GUI_INFO    
    ''' <summary>
    ''' Process.Start receives the address string, which the operating system opens with its
    ''' associated program.
    ''' </summary>
    Private Sub Logo_Click(sender As Object, e As EventArgs) Handles Logo.Click
        ' Link canale Youtube
        Process.Start("https://video-channel.example/channel/sample-channel")
    End Sub
    ''' <summary>
    ''' Items are appended in order on every load with nothing clearing the list first, so rows
    ''' appear top to bottom exactly as written.
    ''' </summary>
    Private Sub GUI_INFO_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Aggiornamenti Software GestionePRO
        ListaAggornamenti.Items.Add("Info Aggiornamenti")
        ' Empty strings become blank rows separating the header, the version label and each
        ' numbered entry.
        ListaAggornamenti.Items.Add("")
        ListaAggornamenti.Items.Add("1.2.7_RV")
        ListaAggornamenti.Items.Add("")
        ' A bare number starts an entry; the indented lines that follow carry its text, each as
        ' its own row.
        ListaAggornamenti.Items.Add("1")
        ListaAggornamenti.Items.Add("+Risolto bug che causava")
        ListaAggornamenti.Items.Add("   la chiusura anomala")
        ListaAggornamenti.Items.Add("   del software, Se veniva")
        ListaAggornamenti.Items.Add("   disconnesso l’Arduino")
        ListaAggornamenti.Items.Add("   è dopo veniva permuto")
        ListaAggornamenti.Items.Add("   un tasto.")
        ListaAggornamenti.Items.Add("   Il bug e stato risolto ")
        ListaAggornamenti.Items.Add("   solo nell’interfaccia.")
        ListaAggornamenti.Items.Add("   GUI_Audio.")
        ListaAggornamenti.Items.Add("")
        ListaAggornamenti.Items.Add("2")
        ListaAggornamenti.Items.Add("+Aggiunta la funzionalità")
        ListaAggornamenti.Items.Add("    [Debug] abbilitarla per accedere alla funzione reset GUI_Fan")
        ListaAggornamenti.Items.Add("")
        ListaAggornamenti.Items.Add("3")
        ListaAggornamenti.Items.Add("+Animate le icone")
        ListaAggornamenti.Items.Add("   Connetti, Aggiorna")
        ListaAggornamenti.Items.Add("   Disconnetti.")
        ListaAggornamenti.Items.Add("   Nel l’interfaccia GUI_Home.")
        ListaAggornamenti.Items.Add("   Cliccando sull’icona")
        ListaAggornamenti.Items.Add("   si genera l’animazione")
        ListaAggornamenti.Items.Add("   la funzione è in versione ")
        ListaAggornamenti.Items.Add("   BETA!!!")
        ListaAggornamenti.Items.Add("")
        ListaAggornamenti.Items.Add("4")
        ListaAggornamenti.Items.Add("+Nuova interfaccia")
        ListaAggornamenti.Items.Add("   GUI_Fan.")
        ListaAggornamenti.Items.Add("")
        ListaAggornamenti.Items.Add("5")
    End Sub
End Class
