' Drives an external LED controller and the Windows playback volume from one form. Each button or
' slider change writes a short command to GUI_Home.SerialPort1, and any write failure goes through
' the same handler: a call to GUI_Home.ErrorBtnSerialPort plus a message box. TX reads the status
' string held in RX and updates which buttons are enabled, which color swatch is raised and the
' color of ColorBarID. RX must be filled before TX is called. The volume half uses CoreAudioApi on
' the default render endpoint. A timer polls that endpoint so the slider follows outside changes,
' and the slider and buttons write back through Svol and SetVol.
Imports CoreAudioApi
Public Class GUI_Audio
    ''' <summary>
    ''' Semicolon-separated status text consumed by TX, which reads fields 2, 3 and 5, so it needs
    ''' at least six fields or TX throws an index exception.
    ''' </summary>
    Public RX As String

    ''' <summary>
    ''' Sends the slider value followed by ChrW(15), not the ";" used by the other commands; for
    ''' example, a value of 128 is written as "128" plus that character.
    ''' </summary>
    Private Sub Audio_Luminosità_Scroll(sender As Object, e As EventArgs) Handles Audio_Luminosità.Scroll
        Try
            GUI_Home.SerialPort1.Write(Audio_Luminosità.Value & ChrW(15))
        Catch ex As Exception
            ' Any exception from Write, such as a closed port, ends the handler here; the command
            ' is not retried and the user is asked to reconnect.
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    ''' <summary>
    ''' Mode commands are 3xx codes ending in ";", and TX gets the matching status as the code minus
    ''' 300: 330 here shows up as "30", which disables this button.
    ''' </summary>
    Private Sub BtnAudio_MOD_Click(sender As Object, e As EventArgs) Handles BtnAudio_MOD.Click
        Try
            GUI_Home.SerialPort1.Write("330" & ";")
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    ''' <summary>
    ''' Sends 320; status "20" in TX is the state where this button is disabled, the brightness
    ''' slider is disabled and the color bar turns black.
    ''' </summary>
    Private Sub BtnOFF_Click(sender As Object, e As EventArgs) Handles BtnOFF.Click
        Try
            GUI_Home.SerialPort1.Write("320" & ";")
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    ''' <summary>
    ''' Sends 321; status "21" disables this button and turns the color bar white.
    ''' </summary>
    Private Sub BtnLuceMod_Click(sender As Object, e As EventArgs) Handles BtnLuceMod.Click
        Try
            GUI_Home.SerialPort1.Write("321" & ";")
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    'rgb
    Private Sub BtnRGB_Click(sender As Object, e As EventArgs) Handles BtnRGB.Click
        ' Sends 329; status "29" disables this button.
        Try
            GUI_Home.SerialPort1.Write("329" & ";")
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    ''' <summary>
    ''' Sends the low brightness preset as "5;" rather than ChrW(15). Setting Value in code does not
    ''' raise the Scroll event, so the command is not sent a second time.
    ''' </summary>
    Private Sub BtnLOWL_Click(sender As Object, e As EventArgs) Handles BtnLOWL.Click
        Try
            GUI_Home.SerialPort1.Write("5;")
            ' Runs only after Write succeeds, so if the port fails the slider keeps its old
            ' position.
            Audio_Luminosità.Value = 5
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    ''' <summary>
    ''' Sends the top brightness preset, 255, which matches the slider's upper value used by the
    ''' range checks in TX.
    ''' </summary>
    Private Sub BtnMaxL_Click(sender As Object, e As EventArgs) Handles BtnMaxL.Click
        Try
            GUI_Home.SerialPort1.Write("255;")
            Audio_Luminosità.Value = 255
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    'colori RGB
    Private Sub BtnRosso_Click(sender As Object, e As EventArgs) Handles BtnRosso.Click
        Try
            GUI_Home.SerialPort1.Write("322" & ";")
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub
    Private Sub BtnVerde_Click(sender As Object, e As EventArgs) Handles BtnVerde.Click
        Try
            GUI_Home.SerialPort1.Write("323" & ";")
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub
    Private Sub BtnBlu_Click(sender As Object, e As EventArgs) Handles BtnBlu.Click
        Try
            GUI_Home.SerialPort1.Write("324" & ";")
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub
    Private Sub BtnAzzurro_Click(sender As Object, e As EventArgs) Handles BtnAzzurro.Click
        Try
            GUI_Home.SerialPort1.Write("325" & ";")
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    Private Sub BtnArcancio_Click(sender As Object, e As EventArgs) Handles BtnArcancio.Click
        Try
            GUI_Home.SerialPort1.Write("326" & ";")
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub
    Private Sub BtnViola_Click(sender As Object, e As EventArgs) Handles BtnViola.Click
        Try
            GUI_Home.SerialPort1.Write("327" & ";")
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub
    Private Sub BtnGiallo_Click(sender As Object, e As EventArgs) Handles BtnGiallo.Click
        Try
            GUI_Home.SerialPort1.Write("328" & ";")
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub
    ''' <summary>
    ''' Applies a status string to the controls. Field 5 gates the brightness preset buttons, field
    ''' 3 is the current brightness and field 2 is the mode or color code.
    ''' </summary>
    Sub TX()
        'BTN change mode
        Dim campi() As String = Split(RX, ";")
        ' Brightness buttons follow field 3. At 255 only LOW is enabled, at 5 only MAX is enabled,
        ' and from 6 to 254 both are enabled. For example, "a;b;22;128;c;1" enables both. Values
        ' under 5 or over 255 leave the buttons as they were.
        If campi(5) = 1 Then
            If campi(2) <> 20 Then
                If campi(3) = 255 Then
                    BtnLOWL.Enabled = True
                    BtnMaxL.Enabled = False
                End If
                If campi(3) = 5 Then
                    BtnLOWL.Enabled = False
                    BtnMaxL.Enabled = True
                End If
                If campi(3) >= 6 And campi(3) <= 254 Then
                    BtnLOWL.Enabled = True
                    BtnMaxL.Enabled = True
                End If
            End If
            ' When the mode is 20, both presets are disabled whatever field 3 says.
            If campi(2) = 20 Then
                BtnLOWL.Enabled = False
                BtnMaxL.Enabled = False
            End If
        End If
        ' From here field 2 is compared as text, so it must match exactly. The block above
        ' compares numerically, where "020" would still equal 20.
        If campi(2) = "20" Then
            BtnOFF.Enabled = False
            BtnAudio_MOD.Enabled = True
            BtnLuceMod.Enabled = True
            BtnRGB.Enabled = True
            Audio_Luminosità.Enabled = False
            ' In these mode states every swatch border is cleared, because no single color is
            ' selected.
            ColorBarID.BackColor = Color.Black
            BtnRosso.BorderStyle = BorderStyle.None
            BtnVerde.BorderStyle = BorderStyle.None
            BtnBlu.BorderStyle = BorderStyle.None
            BtnAzzurro.BorderStyle = BorderStyle.None
            BtnArcancio.BorderStyle = BorderStyle.None
            BtnViola.BorderStyle = BorderStyle.None
            BtnGiallo.BorderStyle = BorderStyle.None
        End If
        ' The mode states 21, 29 and 30 differ only in which mode button is disabled and in the
        ' bar color. Each of them enables the brightness slider again.
        If campi(2) = "21" Then
            BtnLuceMod.Enabled = False
            BtnOFF.Enabled = True
            BtnAudio_MOD.Enabled = True
            BtnRGB.Enabled = True
            Audio_Luminosità.Enabled = True
            ColorBarID.BackColor = Color.White
            BtnRosso.BorderStyle = BorderStyle.None
            BtnVerde.BorderStyle = BorderStyle.None
            BtnBlu.BorderStyle = BorderStyle.None
            BtnAzzurro.BorderStyle = BorderStyle.None
            BtnArcancio.BorderStyle = BorderStyle.None
            BtnViola.BorderStyle = BorderStyle.None
            BtnGiallo.BorderStyle = BorderStyle.None
        End If
        If campi(2) = "29" Then
            BtnRGB.Enabled = False
            BtnLuceMod.Enabled = True
            BtnOFF.Enabled = True
            BtnAudio_MOD.Enabled = True
            Audio_Luminosità.Enabled = True
            ColorBarID.BackColor = Color.Gold
            BtnRosso.BorderStyle = BorderStyle.None
            BtnVerde.BorderStyle = BorderStyle.None
            BtnBlu.BorderStyle = BorderStyle.None
            BtnAzzurro.BorderStyle = BorderStyle.None
            BtnArcancio.BorderStyle = BorderStyle.None
            BtnViola.BorderStyle = BorderStyle.None
            BtnGiallo.BorderStyle = BorderStyle.None
        End If
        If campi(2) = "30" Then
            BtnAudio_MOD.Enabled = False
            BtnLuceMod.Enabled = True
            BtnOFF.Enabled = True
            BtnRGB.Enabled = True
            Audio_Luminosità.Enabled = True
            ColorBarID.BackColor = Color.Gold
            BtnRosso.BorderStyle = BorderStyle.None
            BtnVerde.BorderStyle = BorderStyle.None
            BtnBlu.BorderStyle = BorderStyle.None
            BtnAzzurro.BorderStyle = BorderStyle.None
            BtnArcancio.BorderStyle = BorderStyle.None
            BtnViola.BorderStyle = BorderStyle.None
            BtnGiallo.BorderStyle = BorderStyle.None
        End If
        ' The color states 22 to 28 enable all four mode buttons but do not touch
        ' Audio_Luminosità.Enabled, so the slider keeps whatever state an earlier mode left it in.
        If campi(2) = "22" Then
            BtnOFF.Enabled = True
            BtnAudio_MOD.Enabled = True
            BtnLuceMod.Enabled = True
            BtnRGB.Enabled = True
            ColorBarID.BackColor = Color.Red
            ' Only the selected swatch gets Fixed3D and the other six are reset to None, so
            ' exactly one swatch looks pressed.
            BtnRosso.BorderStyle = BorderStyle.Fixed3D
            BtnVerde.BorderStyle = BorderStyle.None
            BtnBlu.BorderStyle = BorderStyle.None
            BtnAzzurro.BorderStyle = BorderStyle.None
            BtnArcancio.BorderStyle = BorderStyle.None
            BtnViola.BorderStyle = BorderStyle.None
            BtnGiallo.BorderStyle = BorderStyle.None
        End If
        If campi(2) = "23" Then
            BtnOFF.Enabled = True
            BtnAudio_MOD.Enabled = True
            BtnLuceMod.Enabled = True
            BtnRGB.Enabled = True
            ColorBarID.BackColor = Color.Lime
            BtnRosso.BorderStyle = BorderStyle.None
            BtnVerde.BorderStyle = BorderStyle.Fixed3D
            BtnBlu.BorderStyle = BorderStyle.None
            BtnAzzurro.BorderStyle = BorderStyle.None
            BtnArcancio.BorderStyle = BorderStyle.None
            BtnViola.BorderStyle = BorderStyle.None
            BtnGiallo.BorderStyle = BorderStyle.None
        End If
        If campi(2) = "24" Then
            BtnOFF.Enabled = True
            BtnAudio_MOD.Enabled = True
            BtnLuceMod.Enabled = True
            BtnRGB.Enabled = True
            ColorBarID.BackColor = Color.Blue
            BtnRosso.BorderStyle = BorderStyle.None
            BtnVerde.BorderStyle = BorderStyle.None
            BtnBlu.BorderStyle = BorderStyle.Fixed3D
            BtnAzzurro.BorderStyle = BorderStyle.None
            BtnArcancio.BorderStyle = BorderStyle.None
            BtnViola.BorderStyle = BorderStyle.None
            BtnGiallo.BorderStyle = BorderStyle.None
        End If
        If campi(2) = "25" Then
            BtnOFF.Enabled = True
            BtnAudio_MOD.Enabled = True
            BtnLuceMod.Enabled = True
            BtnRGB.Enabled = True
            ColorBarID.BackColor = Color.Aqua
            BtnRosso.BorderStyle = BorderStyle.None
            BtnVerde.BorderStyle = BorderStyle.None
            BtnBlu.BorderStyle = BorderStyle.None
            BtnAzzurro.BorderStyle = BorderStyle.Fixed3D
            BtnArcancio.BorderStyle = BorderStyle.None
            BtnViola.BorderStyle = BorderStyle.None
            BtnGiallo.BorderStyle = BorderStyle.None
        End If
        If campi(2) = "26" Then
            BtnOFF.Enabled = True
            BtnAudio_MOD.Enabled = True
            BtnLuceMod.Enabled = True
            BtnRGB.Enabled = True
            ColorBarID.BackColor = Color.Orange
            BtnRosso.BorderStyle = BorderStyle.None
            BtnVerde.BorderStyle = BorderStyle.None
            BtnBlu.BorderStyle = BorderStyle.None
            BtnAzzurro.BorderStyle = BorderStyle.None
            BtnArcancio.BorderStyle = BorderStyle.Fixed3D
            BtnViola.BorderStyle = BorderStyle.None
            BtnGiallo.BorderStyle = BorderStyle.None
        End If
        If campi(2) = "27" Then
            BtnOFF.Enabled = True
            BtnAudio_MOD.Enabled = True
            BtnLuceMod.Enabled = True
            BtnRGB.Enabled = True
            ColorBarID.BackColor = Color.Fuchsia
            BtnRosso.BorderStyle = BorderStyle.None
            BtnVerde.BorderStyle = BorderStyle.None
            BtnBlu.BorderStyle = BorderStyle.None
            BtnAzzurro.BorderStyle = BorderStyle.None
            BtnArcancio.BorderStyle = BorderStyle.None
            BtnViola.BorderStyle = BorderStyle.Fixed3D
            BtnGiallo.BorderStyle = BorderStyle.None
        End If
        If campi(2) = "28" Then
            BtnOFF.Enabled = True
            BtnAudio_MOD.Enabled = True
            BtnLuceMod.Enabled = True
            BtnRGB.Enabled = True
            ' Status 28 uses Gold for the bar, the same color as statuses 29 and 30.
            ColorBarID.BackColor = Color.Gold
            BtnRosso.BorderStyle = BorderStyle.None
            BtnVerde.BorderStyle = BorderStyle.None
            BtnBlu.BorderStyle = BorderStyle.None
            BtnAzzurro.BorderStyle = BorderStyle.None
            BtnArcancio.BorderStyle = BorderStyle.None
            BtnViola.BorderStyle = BorderStyle.None
            BtnGiallo.BorderStyle = BorderStyle.Fixed3D
        End If
    End Sub
    ''' <summary>
    ''' Target volume as a percentage from 0 to 100. SetVol reads it, so callers must assign it
    ''' before calling SetVol.
    ''' </summary>
    Dim Svol As Integer = 0
    ''' <summary>
    ''' Polls the system volume so that changes made outside this form, such as keyboard keys or the
    ''' mixer, move the slider. The buttons then follow the same rule as brightness: at 100 only the
    ''' lower button is enabled, at 0 only the max button, and from 1 to 99 both.
    ''' </summary>
    Private Sub Timer_GUI_Audio_Tick(sender As Object, e As EventArgs) Handles Timer_GUI_Audio.Tick
        Dim Vc As Integer
        Vc = GetVol()
        ' Assigning Value only when it differs keeps the slider still on ticks where nothing
        ' changed. Assigning in code does not raise Scroll, so polling never writes the volume
        ' back.
        If TrackBarSuono.Value <> Vc Then
            TrackBarSuono.Value = Vc
        End If
        If TrackBarSuono.Value = 100 Then
            BtnSlow.Enabled = True
            BtnSmax.Enabled = False
        End If
        If TrackBarSuono.Value = 0 Then
            BtnSlow.Enabled = False
            BtnSmax.Enabled = True
        End If
        If TrackBarSuono.Value >= 1 And TrackBarSuono.Value <= 99 Then
            BtnSlow.Enabled = True
            BtnSmax.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Gets a fresh enumerator and the default multimedia playback device on each call, so it
    ''' follows a switch of default device. The percentage becomes a scalar from 0 to 1; for
    ''' example, Svol 75 becomes 0.75.
    ''' </summary>
    Private Sub SetVol()
        Dim enumerator As New MMDeviceEnumerator()
        Dim device As MMDevice = enumerator.GetDefaultAudioEndpoint(EDataFlow.eRender, ERole.eMultimedia)
        device.AudioEndpointVolume.MasterVolumeLevelScalar = Svol / 100.0F
    End Sub
    ''' <summary>
    ''' Reads the master scalar of the default playback device and returns it as a whole percentage.
    ''' CInt rounds to the nearest integer, so 0.42 gives 42.
    ''' </summary>
    Private Function GetVol() As Integer
        Dim MuteVal As Integer = 0
        Dim enumerator As New MMDeviceEnumerator()
        Dim device As MMDevice = enumerator.GetDefaultAudioEndpoint(EDataFlow.eRender, ERole.eMultimedia)
        Dim tmp As Integer = 0
        With device.AudioEndpointVolume
            tmp = CInt(.MasterVolumeLevelScalar * 100)
            If tmp < MuteVal Then
                tmp = CInt(MuteVal / 100)
            End If
        End With
        Return tmp
    End Function
    ''' <summary>
    ''' Seeds the slider from the current system volume before the timer's first tick.
    ''' </summary>
    Private Sub GUI_Audio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TrackBarSuono.Value = GetVol()
    End Sub

    ''' <summary>
    ''' Every scroll step writes the volume at once. The clamp keeps Svol in the 0 to 100 range that
    ''' SetVol divides down to a scalar.
    ''' </summary>
    Private Sub TrackBarSuono_Scroll(sender As Object, e As EventArgs) Handles TrackBarSuono.Scroll
        Svol = TrackBarSuono.Value
        If Svol < 0 Then
            Svol = 0
        ElseIf Svol > 100 Then
            Svol = 100
        End If
        SetVol()
    End Sub
    ''' <summary>
    ''' Sets the slider first because Svol is copied from it. The next timer tick then finds the
    ''' volume at 100 and disables this button.
    ''' </summary>
    Private Sub BtnSmax_Click(sender As Object, e As EventArgs) Handles BtnSmax.Click
        TrackBarSuono.Value = 100
        Svol = TrackBarSuono.Value
        SetVol()
    End Sub

    ''' <summary>
    ''' Same order as the max button but at 0; the next tick leaves only the max button enabled.
    ''' </summary>
    Private Sub BtnSlow_Click(sender As Object, e As EventArgs) Handles BtnSlow.Click
        TrackBarSuono.Value = 0
        Svol = TrackBarSuono.Value
        SetVol()
    End Sub
End Class
