''' <summary>
''' Sends commands to the device over GUI_Home.SerialPort1 and shows the device's reported state on
''' this form. Each button or slider handler writes one value to the port: sliders end it with
''' ChrW(27) and buttons end it with ";". An exception anywhere in a handler's Try block calls
''' GUI_Home.ErrorBtnSerialPort and shows a disconnect message. State flows the other way through
''' the public RX field: TX reads only RX, so RX must hold a full semicolon-separated line before TX
''' is called. TX then sets which buttons are enabled, the fan picture, the colour borders and the
''' temperature label.
''' </summary>
Public Class GUI_Fan
    ''' <summary>
    ''' Holds the last state line. TX splits it on ";" and reads indexes 2, 3, 5, 6, 7 and 8. TX
    ''' never clears it, so calling TX again reapplies the same state.
    ''' </summary>
    Public RX As String

    Private Sub TrackLuminosità_Scroll(sender As Object, e As EventArgs) Handles TrackLuminosità.Scroll
        Try
            ' The Integer and the Char are joined as a string, so a value of 128 goes out as "128"
            ' followed by the escape character. Scroll fires at each step while the thumb is
            ' dragged, so one drag sends many values.
            GUI_Home.SerialPort1.Write(TrackLuminosità.Value & ChrW(27))
        Catch ex As Exception
            ' This runs before the modal MsgBox, so whatever ErrorBtnSerialPort changes is already
            ' in place while the message is on screen.
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    Private Sub TrackSpeed_Scroll(sender As Object, e As EventArgs) Handles TrackSpeed.Scroll
        Try
            ' The framing is the same as for the brightness slider. Only the number's range sets
            ' the two apart: the speed presets use 1000 to 1255, and the brightness presets use 5
            ' to 255.
            GUI_Home.SerialPort1.Write(TrackSpeed.Value & ChrW(27))
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    Private Sub BtnOFF_Click(sender As Object, e As EventArgs) Handles BtnOFF.Click
        Try
            ' Light-mode and colour buttons send codes from 300 to 309 with a ";" terminator, so
            ' this one writes "300;". The button states change only when TX later handles a
            ' reported line.
            GUI_Home.SerialPort1.Write("300" & ";")
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    Private Sub BtnLuceMod_Click(sender As Object, e As EventArgs) Handles BtnLuceMod.Click
        Try
            GUI_Home.SerialPort1.Write("301" & ";")
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    Private Sub BtColorRed_Click(sender As Object, e As EventArgs) Handles BtColorRed.Click
        Try
            ' The colour buttons send 302 (red) to 308 (yellow). None of them sets its own border
            ' here. TX sets the Fixed3D border only when campi(2) reports the matching colour,
            ' which for red is "3".
            GUI_Home.SerialPort1.Write("302" & ";")
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    Private Sub BtColorGreen_Click(sender As Object, e As EventArgs) Handles BtColorGreen.Click
        Try
            GUI_Home.SerialPort1.Write("303" & ";")
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    Private Sub BtColorBlue_Click(sender As Object, e As EventArgs) Handles BtColorBlue.Click
        Try
            GUI_Home.SerialPort1.Write("304" & ";")
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    Private Sub BtColorLightBlue_Click(sender As Object, e As EventArgs) Handles BtColorLightBlue.Click
        Try
            GUI_Home.SerialPort1.Write("305" & ";")
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    Private Sub BtColorOrange_Click(sender As Object, e As EventArgs) Handles BtColorOrange.Click
        Try
            GUI_Home.SerialPort1.Write("306" & ";")
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    Private Sub BtColorViolet_Click(sender As Object, e As EventArgs) Handles BtColorViolet.Click
        Try
            GUI_Home.SerialPort1.Write("307" & ";")
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    Private Sub BtColorYello_Click(sender As Object, e As EventArgs) Handles BtColorYello.Click
        Try
            GUI_Home.SerialPort1.Write("308" & ";")
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    Private Sub BtnRGB_Click(sender As Object, e As EventArgs) Handles BtnRGB.Click
        Try
            ' TX disables this button only when campi(2) is "10". Until the device reports that,
            ' the button stays clickable.
            GUI_Home.SerialPort1.Write("309" & ";")
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    Private Sub BtnLOW_Click(sender As Object, e As EventArgs) Handles BtnLOW.Click
        Try
            ' The write comes before the slider moves, so if Write throws, the slider keeps its
            ' old value. Setting Value in code does not raise the TrackBar's Scroll event, so no
            ' second write follows.
            GUI_Home.SerialPort1.Write("5" & ";")
            ' The value must lie within the slider's Minimum to Maximum. Otherwise the assignment
            ' throws, and the Catch reports it as a disconnect even though the write succeeded.
            TrackLuminosità.Value = 5
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    Private Sub BtnMax_Click(sender As Object, e As EventArgs) Handles BtnMax.Click
        Try
            GUI_Home.SerialPort1.Write("255" & ";")
            TrackLuminosità.Value = 255
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    Private Sub BtnSpeedLow_Click(sender As Object, e As EventArgs) Handles BtnSpeedLow.Click
        Try
            ' Speed presets mirror the brightness ones: write first, then move TrackSpeed. Here
            ' 1000 is the low end and 1255 the high end of the speed codes.
            GUI_Home.SerialPort1.Write("1000" & ";")
            TrackSpeed.Value = 1000
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    Private Sub BtnSpeedMax_Click(sender As Object, e As EventArgs) Handles BtnSpeedMax.Click
        Try
            GUI_Home.SerialPort1.Write("1255" & ";")
            TrackSpeed.Value = 1255
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    Private Sub BtnAutoVelocità_Click(sender As Object, e As EventArgs) Handles BtnAutoVelocità.Click
        Try
            ' The code sent depends on the ForeColor that TX last set. Red (campi(7) = "2") sends
            ' "1300;" and Gold (campi(7) = "1") sends "1301;". Any other colour, such as before TX
            ' has run, sends nothing.
            If BtnAutoVelocità.ForeColor = Color.Red Then
                GUI_Home.SerialPort1.Write("1300" & ";")
            End If
            If BtnAutoVelocità.ForeColor = Color.Gold Then
                GUI_Home.SerialPort1.Write("1301" & ";")
            End If
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    Private Sub RST_Fan_Click(sender As Object, e As EventArgs) Handles RST_Fan.Click
        Try
            ' The sliders are set to the same values that BtnMax and BtnSpeedMax use. The success
            ' message appears only if Write and both assignments ran without throwing.
            GUI_Home.SerialPort1.Write("1" & ";")
            TrackLuminosità.Value = 255
            TrackSpeed.Value = 1255
            MsgBox("Il reset della scheda e stato fatto con successo")
        Catch ex As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    Public Sub TX()
        ' Worked example for the line "a;b;3;128;c;2;1100;1;24". Field 5 is "2", so the first
        ' block runs. Field 2 is "3", which is not "1", and 128 lies between 6 and 254, so both
        ' brightness buttons are enabled. Field 7 is "1", so the label shows "24°C" in gold and
        ' the manual speed controls are used. Speed 1100 enables both speed buttons. Finally field
        ' 2 = "3" shows the red fan picture with the red border.
        Dim campi As String() = Split(RX, ";")
        ' RX must split into at least nine fields, because campi(8) is read further down. A shorter
        ' line throws IndexOutOfRangeException, and nothing here catches it. The slider, speed and
        ' temperature part runs only when field 5 is "2". The light-mode part below runs whatever
        ' field 5 holds.
        If campi(5) = "2" Then
            ' Brightness buttons follow campi(3) only when the light mode is not "1". Mode "1"
            ' disables both of them in the next block instead.
            If campi(2) <> "1" Then
                ' campi(3) is text compared with numbers, so VB converts it, and non-numeric text
                ' throws InvalidCastException. At 255 only the low button stays enabled, and at 5
                ' only the max button does. From 6 to 254 both are enabled. A value outside 5 to
                ' 255 leaves both as they were.
                If campi(3) = 255 Then
                    BtnLOW.Enabled = True
                    BtnMax.Enabled = False
                End If
                If campi(3) = 5 Then
                    BtnLOW.Enabled = False
                    BtnMax.Enabled = True
                End If
                If campi(3) >= 6 And campi(3) <= 254 Then
                    BtnLOW.Enabled = True
                    BtnMax.Enabled = True
                End If

            End If
            ' In mode "1" the block further down also disables TrackLuminosità and BtnOFF, so
            ' every brightness control is off together.
            If campi(2) = "1" Then
                BtnLOW.Enabled = False
                BtnMax.Enabled = False
            End If


            ' In manual mode the speed slider is enabled. The button text, its gold colour and its
            ' x position of 483 change together; the auto branch uses 505 for the other text.
            ' campi(6) is compared as a number just like campi(3), so 1255 leaves only the low
            ' button, 1000 leaves only the max button, and 1001 to 1254 enables both.
            If campi(7) = "1" Then
                lnTemp.Text = campi(8) & "°C"
                lnTemp.ForeColor = Color.Gold
                BtnAutoVelocità.Text = "Velocità Manuale"
                BtnAutoVelocità.Location = New System.Drawing.Point(483, 115)
                BtnAutoVelocità.ForeColor = Color.Gold
                TrackSpeed.Enabled = True
                If campi(6) = 1255 Then
                    BtnSpeedLow.Enabled = True
                    BtnSpeedMax.Enabled = False
                End If
                If campi(6) = 1000 Then
                    BtnSpeedLow.Enabled = False
                    BtnSpeedMax.Enabled = True
                End If
                If campi(6) >= 1001 And campi(6) <= 1254 Then
                    BtnSpeedLow.Enabled = True
                    BtnSpeedMax.Enabled = True
                End If
            End If
            ' In auto mode the speed slider and both speed buttons are disabled. The red ForeColor
            ' set here is what makes BtnAutoVelocità_Click send "1300;". If campi(7) is neither
            ' "1" nor "2", the temperature label and the speed controls keep their previous state.
            If campi(7) = "2" Then
                lnTemp.Text = campi(8) & "°C"
                lnTemp.ForeColor = Color.Red
                BtnAutoVelocità.Text = "Velocità Auto"
                BtnAutoVelocità.Location = New System.Drawing.Point(505, 115)
                BtnAutoVelocità.ForeColor = Color.Red
                BtnSpeedLow.Enabled = False
                BtnSpeedMax.Enabled = False
                TrackSpeed.Enabled = False

            End If
        End If

        ' Every branch from here on sets all seven colour borders, so at most one colour is ever
        ' Fixed3D. Modes "2", "1" and "10" clear them all. The Ifs are separate, but the values
        ' are distinct, so at most one branch runs. A value matching none of them leaves the whole
        ' light-mode state unchanged.
        If campi(2) = "2" Then
            BtnLuceMod.Enabled = False
            BtnOFF.Enabled = True
            BtnRGB.Enabled = True
            PictureFan.Image = My.Resources.Fan_Bianco
            TrackLuminosità.Enabled = True

            BtColorBlue.BorderStyle = BorderStyle.None
            BtColorGreen.BorderStyle = BorderStyle.None
            BtColorOrange.BorderStyle = BorderStyle.None
            BtColorRed.BorderStyle = BorderStyle.None
            BtColorViolet.BorderStyle = BorderStyle.None
            BtColorYello.BorderStyle = BorderStyle.None
            BtColorLightBlue.BorderStyle = BorderStyle.None
        End If
        ' Mode "1" is the only one that disables BtnOFF and TrackLuminosità, and it shows the
        ' black fan picture.
        If campi(2) = "1" Then
            BtnOFF.Enabled = False
            BtnLuceMod.Enabled = True
            BtnRGB.Enabled = True
            PictureFan.Image = My.Resources.Fan_Nero
            TrackLuminosità.Enabled = False

            BtColorBlue.BorderStyle = BorderStyle.None
            BtColorGreen.BorderStyle = BorderStyle.None
            BtColorOrange.BorderStyle = BorderStyle.None
            BtColorRed.BorderStyle = BorderStyle.None
            BtColorViolet.BorderStyle = BorderStyle.None
            BtColorYello.BorderStyle = BorderStyle.None
            BtColorLightBlue.BorderStyle = BorderStyle.None
        End If
        ' Mode "10" is the only one that disables BtnRGB, matching the state that code "309;" asks
        ' for.
        If campi(2) = "10" Then
            BtnRGB.Enabled = False
            BtnLuceMod.Enabled = True
            BtnOFF.Enabled = True
            PictureFan.Image = My.Resources.Fan_RGB
            TrackLuminosità.Enabled = True

            BtColorBlue.BorderStyle = BorderStyle.None
            BtColorGreen.BorderStyle = BorderStyle.None
            BtColorOrange.BorderStyle = BorderStyle.None
            BtColorRed.BorderStyle = BorderStyle.None
            BtColorViolet.BorderStyle = BorderStyle.None
            BtColorYello.BorderStyle = BorderStyle.None
            BtColorLightBlue.BorderStyle = BorderStyle.None
        End If
        ' The reported colour codes "3" to "9" run in the same order as the button codes 302 to
        ' 308. Each colour branch enables all three mode buttons and the brightness slider.
        If campi(2) = "3" Then
            BtnRGB.Enabled = True
            BtnLuceMod.Enabled = True
            BtnOFF.Enabled = True
            PictureFan.Image = My.Resources.Fan_Red
            TrackLuminosità.Enabled = True

            BtColorBlue.BorderStyle = BorderStyle.None
            BtColorGreen.BorderStyle = BorderStyle.None
            BtColorOrange.BorderStyle = BorderStyle.None
            BtColorRed.BorderStyle = BorderStyle.Fixed3D
            BtColorViolet.BorderStyle = BorderStyle.None
            BtColorYello.BorderStyle = BorderStyle.None
            BtColorLightBlue.BorderStyle = BorderStyle.None
        End If
        If campi(2) = "5" Then
            BtnRGB.Enabled = True
            BtnLuceMod.Enabled = True
            BtnOFF.Enabled = True
            PictureFan.Image = My.Resources.Fan_Blue
            TrackLuminosità.Enabled = True

            BtColorBlue.BorderStyle = BorderStyle.Fixed3D
            BtColorGreen.BorderStyle = BorderStyle.None
            BtColorOrange.BorderStyle = BorderStyle.None
            BtColorRed.BorderStyle = BorderStyle.None
            BtColorViolet.BorderStyle = BorderStyle.None
            BtColorYello.BorderStyle = BorderStyle.None
            BtColorLightBlue.BorderStyle = BorderStyle.None
        End If
        If campi(2) = "9" Then
            BtnRGB.Enabled = True
            BtnLuceMod.Enabled = True
            BtnOFF.Enabled = True
            PictureFan.Image = My.Resources.Fan_Giallo
            TrackLuminosità.Enabled = True

            BtColorBlue.BorderStyle = BorderStyle.None
            BtColorGreen.BorderStyle = BorderStyle.None
            BtColorOrange.BorderStyle = BorderStyle.None
            BtColorRed.BorderStyle = BorderStyle.None
            BtColorViolet.BorderStyle = BorderStyle.None
            BtColorYello.BorderStyle = BorderStyle.Fixed3D
            BtColorLightBlue.BorderStyle = BorderStyle.None
        End If
        If campi(2) = "4" Then
            BtnRGB.Enabled = True
            BtnLuceMod.Enabled = True
            BtnOFF.Enabled = True
            PictureFan.Image = My.Resources.Fan_Green
            TrackLuminosità.Enabled = True

            BtColorBlue.BorderStyle = BorderStyle.None
            BtColorGreen.BorderStyle = BorderStyle.Fixed3D
            BtColorOrange.BorderStyle = BorderStyle.None
            BtColorRed.BorderStyle = BorderStyle.None
            BtColorViolet.BorderStyle = BorderStyle.None
            BtColorYello.BorderStyle = BorderStyle.None
            BtColorLightBlue.BorderStyle = BorderStyle.None
        End If
        If campi(2) = "8" Then
            BtnRGB.Enabled = True
            BtnLuceMod.Enabled = True
            BtnOFF.Enabled = True
            PictureFan.Image = My.Resources.Fan_Viola
            TrackLuminosità.Enabled = True

            BtColorBlue.BorderStyle = BorderStyle.None
            BtColorGreen.BorderStyle = BorderStyle.None
            BtColorOrange.BorderStyle = BorderStyle.None
            BtColorRed.BorderStyle = BorderStyle.None
            BtColorViolet.BorderStyle = BorderStyle.Fixed3D
            BtColorYello.BorderStyle = BorderStyle.None
            BtColorLightBlue.BorderStyle = BorderStyle.None
        End If
        If campi(2) = "7" Then
            BtnRGB.Enabled = True
            BtnLuceMod.Enabled = True
            BtnOFF.Enabled = True
            PictureFan.Image = My.Resources.Fan_Arancione
            TrackLuminosità.Enabled = True

            BtColorBlue.BorderStyle = BorderStyle.None
            BtColorGreen.BorderStyle = BorderStyle.None
            BtColorOrange.BorderStyle = BorderStyle.Fixed3D
            BtColorRed.BorderStyle = BorderStyle.None
            BtColorViolet.BorderStyle = BorderStyle.None
            BtColorYello.BorderStyle = BorderStyle.None
            BtColorLightBlue.BorderStyle = BorderStyle.None
        End If
        ' "6" is light blue, the last colour code. Reported values outside "1" to "10" match no
        ' branch in this chain.
        If campi(2) = "6" Then
            BtnRGB.Enabled = True
            BtnLuceMod.Enabled = True
            BtnOFF.Enabled = True
            PictureFan.Image = My.Resources.Fan_Azzuro
            TrackLuminosità.Enabled = True

            BtColorBlue.BorderStyle = BorderStyle.None
            BtColorGreen.BorderStyle = BorderStyle.None
            BtColorOrange.BorderStyle = BorderStyle.None
            BtColorRed.BorderStyle = BorderStyle.None
            BtColorViolet.BorderStyle = BorderStyle.None
            BtColorYello.BorderStyle = BorderStyle.None
            BtColorLightBlue.BorderStyle = BorderStyle.Fixed3D
        End If
    End Sub

    ''' <summary>
    ''' The handler body is empty, so a tick changes nothing on the form.
    ''' </summary>
    Private Sub Timer_GUI_Fan_Tick(sender As Object, e As EventArgs) Handles Timer_GUI_Fan.Tick


    End Sub
End Class
