Option Explicit On
Imports System.IO.Ports
Imports System.Text

Public Class GUI_Home
    Dim ReceivedSerial As String
    ''' <summary>
    ''' These counters and flags are Strings holding numbers. Arithmetic and comparisons rely on
    ''' implicit conversion, e.g. Blocco "3" += 1 gives "4", and Blocco &gt; 20 compares as numbers.
    ''' </summary>
    Dim Blocco As String = 0
    ''' <summary>
    ''' CK = 1 marks the first Timer1 tick after a connection, which refreshes the sub-panels and
    ''' restores the cursors.
    ''' </summary>
    Dim CK As String = 1
    Dim StatoDebug As String = 0
    Dim AnimaCon As String = 0
    Dim AnimaRic As String = 0
    Dim AnimaDis As String = 0
    Dim FontDati As New Font("Verdana", 18, FontStyle.Bold) 'un solo font per i dati in arrivo, non uno nuovo a ogni tick
    Private Declare Sub ReleaseCapture Lib "user32.DLL" () 'LO uso per spostare la form senza barra titolo
    Private Declare Sub SendMessage Lib "user32.DLL" _
            (ByVal hWnd As IntPtr, ByVal wMsg As Integer,
             ByVal wParam As Integer, ByVal lParam As Integer)
    Private Sub GUI_Home_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim ports As String() = SerialPort.GetPortNames() 'acquisisce gli ingressi com disponibilin nel pc
        For Each port As String In ports ' ciclo che aggiunge a elenco
            S_COM.Items.Add(port)
        Next
        If S_COM.Items.Count > 0 Then
            S_COM.SelectedIndex = 0
        End If
        ' Clips the corners with 40 px arcs. The region is built from the size at load, so a later
        ' resize keeps the old shape.
        Dim GraphicsPath = New Drawing2D.GraphicsPath 'roba che associa fantasie alle form
        GraphicsPath.StartFigure()
        GraphicsPath.AddArc(New Rectangle(0, 0, 40, 40), 180, 90)
        GraphicsPath.AddLine(80, 0, Width - 40, 0)
        GraphicsPath.AddArc(New Rectangle(Width - 40, 0, 40, 40), -90, 90)
        GraphicsPath.AddLine(Width, 80, Width, Height - 40)
        GraphicsPath.AddArc(New Rectangle(Width - 40, Height - 40, 40, 40), 0, 90)
        GraphicsPath.AddLine(Width - 80, Height, -40, Height)
        GraphicsPath.AddArc(New Rectangle(0, Height - 40, 40, 40), 90, 90)
        GraphicsPath.CloseFigure()
        Region = New Region(GraphicsPath)

    End Sub 'applica la grafica

    ''' <summary>
    ''' The form has no border. While the left button is held, releasing capture and sending
    ''' WM_SYSCOMMAND with this value starts the system move loop, as if the title bar were being
    ''' dragged.
    ''' </summary>
    Private Sub GUI_Home_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove 'quando il mode ruota premi il tasto sinsitro plese stringi maus sposta
        If e.Button = MouseButtons.Left Then
            ReleaseCapture()
            SendMessage(Handle, &H112&, &HF012&, 0&)
        End If
        'ho anche preso l'ick per fare lo spostamento della finestra 
    End Sub

    Private Sub Chiudi_Click(sender As Object, e As EventArgs) Handles Chiudi.Click 'chiude tutto
        ' The port is closed before the timers stop and the form closes.
        SerialPort1.Close() 'disconnette in usb la scheda per non bloccare la stessa
        Timer1.Stop()
        TimerCarica.Stop()
        GUI_Fan.Timer_GUI_Fan.Stop()
        GUI_Audio.Timer_GUI_Audio.Stop()
        Me.Close() 'fine ecco perche vi dicevo che era inutile commentarlo xD 
    End Sub

    Private Sub Nascondi_Click(sender As Object, e As EventArgs) Handles Nascondi.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub 'mbe revede Chiudi

    Private Sub Chiudi_MouseMove(sender As Object, e As MouseEventArgs) Handles Chiudi.MouseMove
        Chiudi.Image = My.Resources.clicxg 'in questo caso all passaggio del mouse cambia cimmagine 
    End Sub 'attiva stato 2

    Private Sub Chiudi_MouseLeave(sender As Object, e As EventArgs) Handles Chiudi.MouseLeave
        Chiudi.Image = My.Resources.xx 'dopo si ripristina 
    End Sub 'attiva stato 1

    Private Sub Nascondi_MouseMove(sender As Object, e As MouseEventArgs) Handles Nascondi.MouseMove
        Nascondi.Image = My.Resources.GiuClickg 'stessa roba 
    End Sub

    Private Sub Nascondi_MouseLeave(sender As Object, e As EventArgs) Handles Nascondi.MouseLeave
        Nascondi.Image = My.Resources.kk 'vedi sopra
    End Sub

    Private Sub Connessione_Click(sender As Object, e As EventArgs) Handles Connessione.Click
        ' With no port selected nothing happens.
        If S_COM.Text = "" Then 'qui si controlla se la codbox determinata dalla lista delle porte com disponibili è vuota
        Else
            Try
                TimerAnimazioni.Start()
                Connessione.Image = My.Resources.IconaUSB_ON_1_0_3 'cambio immagine 
                AnimaCon = 1 'flag animazione connetti on
                Ricarica.Image = My.Resources.Ricaricaoff 'Ricarica lo metto off
                Ricarica.Enabled = False 'blocco il pasulante ricarica
                AnimaRic = 0 ' flag animazione ricarica off
                ' Encoding.Default is the system ANSI code page. 9600 baud must match the board's
                ' setting.
                SerialPort1.Encoding = Encoding.Default
                SerialPort1.PortName = S_COM.Text 'Seleziono la porta com uso la bar così da abbracciare tt i casi
                SerialPort1.BaudRate = 9600 'impostato seconda indicazione baudrate scheda
                SerialPort1.Open() 'apre la connessione come se fosse scritto Port1.com= s_copy.text; port1.open=false e crea uno stream con la scheda che ti consente di scrivere su di essa 
                '--- il port1.close=false 'chiude lo stesso spiegando io uno stream quindi per fare le prime prove si monitorizza la gpuio della scheda con grafici ecc emcc
                info.Text = "Connesso" ' scrive che è connesso
                info.ForeColor = Color.Lime 'e impsota come colroe lime
                Disconnetti.Image = My.Resources.OFFUSB 'ricarico il tasto disconetti 
                Disconnetti.Enabled = True 'sblocco il tasto disconetti
                Connessione.Enabled = False 'blocco il tasto connetti finché la porta è aperta, Disxx lo sblocca
                'trimer carica start
                TimerCarica.Start() 'questo controlla con le lennte ritardatario che sia caricato tutto cioè che sia stata fatta l ultimma acquisizione correttamente
                S_COM.Enabled = False 'blocco elenco selezione com così da non fare casini 
                Dis2.Enabled = False 'blocco il tasto freccita disconnetiit
                '-leggi hub
                BtnHUB.Enabled = True
                BtnAudio.Enabled = True
                BtnFan.Enabled = True
                InHome.Visible = True
                InBici.Visible = False
                InAudio.Visible = False
                InFan.Visible = False
                ' The wait cursor stays until the first Timer1 tick, that is, until a valid line
                ' has arrived.
                Me.Cursor = Cursors.WaitCursor
                Connessione.Cursor = Cursors.WaitCursor
            Catch ex As Exception
                MsgBox("Errore: " & ex.Message, vbOKOnly + vbCritical) 'se una cosa a sbagliato te lo dice 
            End Try

        End If
    End Sub

    Private Sub Ricarica_Click(sender As Object, e As EventArgs) Handles Ricarica.Click
        S_COM.Items.Clear()
        S_COM.Items.AddRange(SerialPort.GetPortNames()) 'aggorna la lista delle porte com
        Ricarica.Image = My.Resources.IconaUSB_RIC_1_0_0 'puoi dichiarre come picturebox è la porta stessa non ce bisogno del propety exlorer basta usare il puntino come qua 
        AnimaRic = 1

        TimerAnimazioni.Start()
    End Sub

    Private Sub Disconnetti_Click(sender As Object, e As EventArgs) Handles Disconnetti.Click
        Disxx() 'funxione che disconette 
        Disconnetti.Image = My.Resources.IconaUSB_OFF_1_0_1
        AnimaDis = 1
        TimerAnimazioni.Start()
    End Sub

    Private Sub Dis2_Click(sender As Object, e As EventArgs) Handles Dis2.Click
        ErrorBtnSerialPort()

    End Sub

    ''' <summary>
    ''' A Form must have TopLevel False before it can be added to a Panel. Clear only removes the
    ''' previous sub-form, so the same instance is shown again on the next switch.
    ''' </summary>
    Public Sub SwitchPannel(panel As Form) 'apre il piano stupi codice 
        PanelHome.Controls.Clear() 'elimina tutti gli oggetti presenti nella panel dove stripupora modelo seguente
        panel.TopLevel = False 'definisce che la form non è di livello superiore e anche il pannello lo riporta al superiore rispetto lo mek 
        PanelHome.Controls.Add(panel) 'aggiunge il pannello ora libero
        panel.Show()
        panel.Hide() 'nascosta e rimostrata: sotto Mono rimette gli oggetti nel loro ordine se la form era già aperta
        panel.Show()

    End Sub

    Private Sub BtnHome_Click(sender As Object, e As EventArgs) Handles BtnHome.Click 'botto che apre la pannel apposita per configurare le porte com

        ' Gray means hovered and not yet selected, Gold means selected. Clicking the tab that is
        ' already selected does nothing.
        If InHome.BackColor = Color.Gray Then
            PanelHome.Visible = False
            Dis2.Enabled = False
            InHome.BackColor = Color.Gold
            InHome.Visible = True
            InBici.Visible = False
            InAudio.Visible = False
            InFan.Visible = False
            Btn_Info.Image = My.Resources.Icon21

        End If

    End Sub 'mbe tutta la roba in giallo la veddiamo a parte 

    Private Sub BtnHUB_Click(sender As Object, e As EventArgs) Handles BtnHUB.Click
        ' This tab also accepts DarkGoldenrod as well as Gray.
        If InBici.BackColor = Color.Gray Or InBici.BackColor = Color.DarkGoldenrod Then
            PanelHome.Visible = True
            SwitchPannel(GUI_Hub_APP)
            Dis2.Enabled = True
            InBici.BackColor = Color.Gold
            InHome.Visible = False
            InBici.Visible = True
            InAudio.Visible = False
            InFan.Visible = False
            Btn_Info.Image = My.Resources.Icon21
            Aggiorna()
        End If

    End Sub

    Private Sub BtnAudio_Click(sender As Object, e As EventArgs) Handles BtnAudio.Click
        If InAudio.BackColor = Color.Gray Then
            PanelHome.Visible = True
            SwitchPannel(GUI_Audio)
            Dis2.Enabled = True
            InAudio.BackColor = Color.Gold
            InHome.Visible = False
            InBici.Visible = False
            InAudio.Visible = True
            InFan.Visible = False
            Btn_Info.Image = My.Resources.Icon21
            Aggiorna()

        End If
    End Sub

    Private Sub BtnFan_Click(sender As Object, e As EventArgs) Handles BtnFan.Click
        If InFan.BackColor = Color.Gray Then 'qui si controlla non solo il colore del pannello ma anche lo stato della macchina dei menù 
            PanelHome.Visible = True
            SwitchPannel(GUI_Fan)
            Dis2.Enabled = True
            InFan.BackColor = Color.Gold
            InHome.Visible = False
            InBici.Visible = False
            InAudio.Visible = False
            InFan.Visible = True
            Btn_Info.Image = My.Resources.Icon21
            Aggiorna()

        End If
    End Sub


    '- effetto evidenziatore per tasti
    Private Sub BtnHUB_MouseMove(sender As Object, e As MouseEventArgs) Handles BtnHUB.MouseMove
        If InBici.Visible = False Then 'inserimento semplice anzi vedi EDITOR B
            InBici.Visible = True
            InBici.BackColor = Color.Gray
        End If
    End Sub

    Private Sub BtnHUB_MouseLeave(sender As Object, e As EventArgs) Handles BtnHUB.MouseLeave
        ' Only a hover bar is hidden; the Gold bar of the selected tab stays visible.
        If InBici.BackColor = Color.Gray Then 'ora controlliamo il colore del pannello B che è gray all uscita del mouse del pannello ma significa che non siamo entrati  nella funzione  considerata dall else della funzione principale e quindi no lo vediamo 
            InBici.Visible = False
        End If
    End Sub

    Private Sub BtnHome_MouseMove(sender As Object, e As MouseEventArgs) Handles BtnHome.MouseMove
        If InHome.Visible = False Then
            InHome.Visible = True
            InHome.BackColor = Color.Gray
        End If

    End Sub 'EDITOR_A

    Private Sub BtnHome_MouseLeave(sender As Object, e As EventArgs) Handles BtnHome.MouseLeave
        If InHome.BackColor = Color.Gray Then
            InHome.Visible = False
        End If
    End Sub

    Private Sub BtnAudio_MouseMove(sender As Object, e As MouseEventArgs) Handles BtnAudio.MouseMove
        If InAudio.Visible = False Then
            InAudio.Visible = True
            InAudio.BackColor = Color.Gray
        End If
    End Sub

    Private Sub BtnAudio_MouseLeave(sender As Object, e As EventArgs) Handles BtnAudio.MouseLeave
        If InAudio.BackColor = Color.Gray Then
            InAudio.Visible = False
        End If
    End Sub

    Private Sub BtnFan_MouseMove(sender As Object, e As MouseEventArgs) Handles BtnFan.MouseMove
        If InFan.Visible = False Then
            InFan.Visible = True
            InFan.BackColor = Color.Gray
        End If
    End Sub

    Private Sub BtnFan_MouseLeave(sender As Object, e As EventArgs) Handles BtnFan.MouseLeave
        If InFan.BackColor = Color.Gray Then
            InFan.Visible = False
        End If

    End Sub '- effetto evidenziatore per tasti
    '#####################################################

    Sub ErrorBtnSerialPort()
        PanelHome.Visible = False 'se clicchi il tasto F disabilita il pannello che vede la home 
        Dis2.Enabled = False 'disabilita il tasto 
        InHome.BackColor = Color.Gold 'setta il colore del tasto dove ti trovi in oro
        InHome.Visible = True 'visibilizza il tasto che è visibile quando sei sopra di lui (cioè il colore gold attivo)
        Btn_Info.Image = My.Resources.Icon21
        Disxx() 'disconete il seriale 
        Disconnetti.Image = My.Resources.OFF_USBDis
        Disconnetti.Enabled = False
    End Sub

    Sub Disxx()
        Me.Cursor = Cursors.Default
        Connessione.Cursor = Cursors.Hand
        PanelHome.Visible = False
        Dis2.Enabled = False
        SerialPort1.Close()
        info.Text = "Disconnesso"
        info.ForeColor = Color.Red
        TimerCarica.Stop()
        Timer1.Stop()
        GUI_Audio.Timer_GUI_Audio.Stop()
        GUI_Fan.Timer_GUI_Fan.Stop()
        S_COM.Enabled = True
        BtnHUB.Enabled = False
        BtnAudio.Enabled = False
        BtnFan.Enabled = False
        InHome.Visible = True
        InBici.Visible = False
        InAudio.Visible = False
        InFan.Visible = False
        Btn_Info.Image = My.Resources.Icon21
        Aggiorna()
        Nome.Text = "------NC------" 'ricoris tutto
        Cip.Text = "------NC------"
        Boot.Text = "-------NC-------"
        VerID.Text = "---NC---"
        ' Reset so the next connection starts over: CK makes the first tick refresh again, and "0"
        ' in ReceivedSerial keeps an old line from passing the "5" check.
        CK = 1
        ReceivedSerial = "0"
        Blocco = 0
        Connessione.Image = My.Resources.ONUSB
        Connessione.Enabled = True
        AnimaCon = 0
        Ricarica.Image = My.Resources.Ricarica2
        Ricarica.Enabled = True
        AnimaRic = 0
    End Sub

    ''' <summary>
    ''' Runs on a serial worker thread, not the UI thread. It only stores the latest full line; the
    ''' timers read it later, so lines that arrive between two ticks overwrite each other and only
    ''' the last one is seen.
    ''' </summary>
    Private Sub SerialPort1_DataReceived(sender As Object, e As SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        Try
            ' ReadLine waits for the port's NewLine text, so a partial line stays buffered until
            ' the rest arrives.
            ReceivedSerial = SerialPort1.ReadLine() ' legge il sponse 
        Catch ex As Exception
            ' Se la porta era ancora aperta la scheda si è persa: la Home si scollega e lo dice, come per una scrittura fallita
            If SerialPort1.IsOpen Then BeginInvoke(New MethodInvoker(Sub()
                                                                        ErrorBtnSerialPort()
                                                                        MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
                                                                    End Sub))
            SerialPort1.Close() ' è l ipotesi da fare 
        End Try
    End Sub

    ''' <summary>
    ''' Same check as TimerCarica_Tick. A line starting with "5" switches from the validation timer
    ''' to the 50 ms data timer.
    ''' </summary>
    Sub Verifica()
        Dim dati() As String = Split(ReceivedSerial, ";")
        If dati(0) = "5" Then
            Timer1.Start()
            TimerCarica.Stop() 'se trova il primo valido interrompe il conteggio(S_copy)
        Else

        End If


    End Sub

    Private Sub TimerCarica_Tick(sender As Object, e As EventArgs) Handles TimerCarica.Tick 'quindi vediamo a cosa serve sta roba 
        Dim dati() As String = Split(ReceivedSerial, ";") 'leggi robba doppio paitneto eh 
        If dati(0) = "5" Then
            Timer1.Start()
            TimerCarica.Stop() 'se trova il primo valido interrompe il conteggio
        Else
            ' Verifica reads ReceivedSerial again, and the serial thread may have replaced it
            ' since the read above, so a valid line arriving in between still starts Timer1.
            ' Blocco is raised anyway.
            Verifica() 'se trova un dato invalido allora ria esegui la verifica(chiamata funzione vedi spiagaioozione)
            Blocco += 1 ' mariolo blocco incrementa frequenza di ingresso
        End If
        ' Blocco goes up once per failed 200 ms tick of TimerCarica, so the port is dropped after
        ' 21 ticks without a line whose first field is "5", about 4.2 seconds after connecting.
        If Blocco > 20 Then ' controllo se ancora dopo 800ms abbiamoe avuto degll ingressi corretti (S_copy)
            Disxx() ' se si interrompe tutto e si mostra errore
            MsgBox("la porta selezionata non è compatibile o qualcosa è andato storto riprova adesso", vbOKOnly)
        End If
    End Sub

    ''' <summary>
    ''' Every 50 ms the same latest line is forwarded to all three sub-panels, whether or not it
    ''' changed. Fields: 1 board id, 3 brightness, 4 firmware version, 5 mode, 6 speed.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick 'questo il frequenzimetro, questo è il tempo di campioanmento dato dal timer per questo ho 20 colpi se trovi 4000 1 chip 96e contro ilumino crescita  
        GUI_INFO.Dati_Seriale.Text = "Dati in arrivo: " + ReceivedSerial ' chiama da altra form per imosatare i dati in ingresso su di esso per websocket
        GUI_INFO.Dati_Seriale.Font = FontDati
        Dim dati() As String = Split(ReceivedSerial, ";")
        GUI_Audio.RX = ReceivedSerial
        GUI_Fan.RX = ReceivedSerial
        GUI_Multimetro.RX = ReceivedSerial
        If CK = 1 Then
            Aggiorna()
            Me.Cursor = Cursors.Default
            Connessione.Cursor = Cursors.Default
            CK = 0
            Blocco = 0
        End If
        ' A line with fewer than six fields, or a non-numeric field 5, throws here. The empty
        ' Catch then skips the rest of the checks for this tick.
        Try
            ' Board ids other than 1, 2 and 3 leave the labels as they were.
            If dati(1) = "1" Then
                Nome.Text = "Arduino Nano"
                Cip.Text = "ATmega328P"
                Boot.Text = "Old Bootloader"

            End If
            If dati(1) = "2" Then
                Nome.Text = "Arduino Nano"
                Cip.Text = "ATmega328P"
                Boot.Text = "New Bootloader"
            End If
            If dati(1) = "3" Then
                Nome.Text = "Arduino Uno"
                Cip.Text = "ATmega328P"
                Boot.Text = "New Bootloader"

            End If
            ' Field 5 picks the active device: 1 audio, 2 fan, 3 multimeter. Starting an already
            ' running timer changes nothing.
            If dati(5) = 1 Then
                GUI_Audio.TX()
                GUI_Audio.Timer_GUI_Audio.Start()
            End If
            If dati(5) = 2 Then
                GUI_Fan.TX()
                GUI_Fan.Timer_GUI_Fan.Start()

            End If
            If dati(5) = 3 Then
                GUI_Multimetro.TX()
            End If
        Catch ex As Exception

        End Try
    End Sub ' questo creda elemento 

    '+++++++++++ecco la madre + + + +  + + + 

    Sub Aggiorna() 'questo è il riassuntone di configurazione vedi pagina e risorce per il codice della risorsa cera un errore che maschera tutte le cose io allora l'ho corretto riassumi 
        Try
            Dim dati() As String = Split(ReceivedSerial, ";")
            If dati(5) = 1 Then
                StatoDebug = 1
                GUI_Audio.Audio_Luminosità.Enabled = True
                GUI_Audio.Audio_Luminosità.Value = CInt(dati(3)) 'Hub_ALL
                GUI_Fan.TrackLuminosità.Enabled = False
                GUI_Fan.TrackSpeed.Enabled = False
                VerID.Text = " V : " + dati(4)
                GUI_Fan.BtnLOW.Enabled = False
                GUI_Fan.BtnMax.Enabled = False
                GUI_Fan.BtnSpeedLow.Enabled = False
                GUI_Fan.BtnSpeedMax.Enabled = False

            End If
            If dati(5) = 2 Then
                GUI_Fan.TrackLuminosità.Enabled = True

                GUI_Fan.TrackSpeed.Enabled = True
                GUI_Fan.TrackLuminosità.Value = CInt(dati(3))
                GUI_Fan.TrackSpeed.Value = CInt(dati(6)) 'speed
                GUI_Audio.Audio_Luminosità.Enabled = False
                VerID.Text = " V : " + dati(4)
                GUI_Audio.BtnLOWL.Enabled = False
                GUI_Audio.BtnMaxL.Enabled = False
                StatoDebug = 2
                ' RST_Fan needs both mode 2 and debug mode. This covers debug turned on first; the
                ' double-click handler covers mode 2 seen first, through StatoDebug.
                If VeersioneAPP.Enabled = False Then
                    GUI_Fan.RST_Fan.Enabled = True
                End If
            End If
            If dati(5) = 3 Then
                VerID.Text = " V : " + dati(4)
                GUI_Audio.Audio_Luminosità.Enabled = False
                GUI_Audio.BtnLOWL.Enabled = False
                GUI_Audio.BtnMaxL.Enabled = False
                GUI_Fan.TrackLuminosità.Enabled = False
                GUI_Fan.TrackSpeed.Enabled = False
                GUI_Fan.BtnLOW.Enabled = False
                GUI_Fan.BtnMax.Enabled = False
                GUI_Fan.BtnSpeedLow.Enabled = False
                GUI_Fan.BtnSpeedMax.Enabled = False

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Btn_Info_Click(sender As Object, e As EventArgs) Handles Btn_Info.Click
        ' Opens the info panel only when some tab bar is showing, then hides all of them.
        If InHome.Visible = True Or InBici.Visible = True Or InAudio.Visible = True Or InFan.Visible = True Then
            PanelHome.Visible = True
            SwitchPannel(GUI_INFO)
            Dis2.Enabled = True
            Btn_Info.Image = My.Resources.InfoClick_2_1
            InHome.Visible = False
            InBici.Visible = False
            InAudio.Visible = False
            InFan.Visible = False
        End If


    End Sub

    Private Sub VeersioneAPP_DoubleClick(sender As Object, e As EventArgs) Handles VeersioneAPP.DoubleClick
        ' Disabling the label blocks a second double-click and also serves as the debug flag read
        ' in Aggiorna.
        VeersioneAPP.Enabled = False
        Me.BackgroundImage = My.Resources.HomeDebugV1_0
        MsgBox("Modalità debug attiva, per disattivarla CHIUDERE L'APPLICAZIONE")
        Avviso.Visible = True
        Avviso.Text = "                                 Modalità Debug Attiva"
        ' StatoDebug is 2 only after Aggiorna has seen fan mode.
        If StatoDebug = 2 Then
            GUI_Fan.RST_Fan.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' One timer drives three animations. Each counter starts at 1 and grows per tick; the designer
    ''' leaves the interval at its default of 100 ms, so more than 10 ticks is about 1 second. Stop
    ''' here also stops the other animations.
    ''' </summary>
    Private Sub TimerAnimazioni_Tick(sender As Object, e As EventArgs) Handles TimerAnimazioni.Tick
        If AnimaCon >= 1 Then
            AnimaCon += 1
        End If

        If AnimaCon > 10 Then
            Connessione.Image = My.Resources.OFF_USBDis
            AnimaCon = 0
            TimerAnimazioni.Stop()
            If info.Text = "Disconnesso" Then
                Connessione.Image = My.Resources.ONUSB1
                Connessione.Enabled = True
                Ricarica.Image = My.Resources.Ricarica2
                Ricarica.Enabled = True
                Disconnetti.Image = My.Resources.OFF_USBDis
                Disconnetti.Enabled = False
            End If
        End If
        If AnimaRic >= 1 Then
            AnimaRic += 1
        End If
        ' The reload animation ends only once the connect animation has finished.
        If AnimaRic > 10 And AnimaCon = 0 Then
            Ricarica.Image = My.Resources.Ricarica2
            AnimaRic = 0
            TimerAnimazioni.Stop()
        End If
        If AnimaDis >= 1 Then
            AnimaDis += 1
        End If
        ' The disconnect button is greyed only after Disxx has re-enabled Connessione.
        If AnimaDis > 11 And Connessione.Enabled = True Then
            Disconnetti.Image = My.Resources.OFF_USBDis
            Disconnetti.Enabled = False
            AnimaDis = 0
            TimerAnimazioni.Stop()
        End If
    End Sub

End Class
