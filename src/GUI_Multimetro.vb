''' <summary>
''' Drives a multimeter over the serial port held by GUI_Home: each button writes a
''' semicolon-terminated command code, and TX decodes the reply text placed in RX to show the value
''' with its unit, highlight the active mode label in gold and set the cursors. CalcoloCAP links the
''' two sides, because TX sets it when status 10 arrives and the resistance and voltage buttons send
''' nothing while it is set.
''' </summary>
Public Class GUI_Multimetro
    Public RX As String
    ''' <summary>
    ''' Declared as String but assigned and compared as 0 or 1 through implicit conversion; 1 means
    ''' a capacitance measurement is pending.
    ''' </summary>
    Private CalcoloCAP As String = 0
    Private Sub BtnOmetro_Click(sender As Object, e As EventArgs) Handles BtnOmetro.Click
        Try

            If lnCapacimetro.ForeColor = Color.Gold And CalcoloCAP = 1 Then
                MsgBox("Attendere la fine della misurazione o rimuovere il condensatore")
            End If
            ' While a measurement is pending this click sends nothing, and the message above
            ' appears only if the capacitance label is also gold.
            If CalcoloCAP = 0 Then
                GUI_Home.SerialPort1.Write("340" & ";")
            End If

        Catch f As Exception
            ' Any failure of the write is handled as a lost connection.
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try


    End Sub

    Private Sub BtnVoltmetro_Click(sender As Object, e As EventArgs) Handles BtnVoltmetro.Click
        Try

            If lnCapacimetro.ForeColor = Color.Gold And CalcoloCAP = 1 Then
                MsgBox("Attendere la fine della misurazione o rimuovere il condensatore")
            End If
            If CalcoloCAP = 0 Then
                GUI_Home.SerialPort1.Write("341" & ";")
            End If
        Catch f As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub


    Private Sub BtnCapacimetro_Click(sender As Object, e As EventArgs) Handles BtnCapacimetro.Click
        Try

            ' Both codes are written one after the other with no CalcoloCAP check, so a
            ' capacitance measurement can be requested at any time.
            GUI_Home.SerialPort1.Write("342" & ";")
            GUI_Home.SerialPort1.Write("343" & ";")
        Catch f As Exception
            GUI_Home.ErrorBtnSerialPort()
            MsgBox("Ops l'Arduino si è scollegato prova a Connetterti ora")
        End Try
    End Sub

    Public Sub TX()
        Dim campi() As String
        ' RX needs at least four fields: for example "a;b;4.7;3" gives field 2 = "4.7" and status
        ' 3, so the display shows "4.7 µF".
        campi = Split(RX, ";")
        If campi(3) = "1" Then
            SerialDataMultimetro.Text = campi(2) & " Ω"
            lnOmetro.ForeColor = Color.Gold
            lnVoltmetro.ForeColor = Color.Gray
            lnCapacimetro.ForeColor = Color.Gray
        End If
        If campi(3) = "2" Then
            SerialDataMultimetro.Text = campi(2) & " V"
            lnOmetro.ForeColor = Color.Gray
            lnVoltmetro.ForeColor = Color.Gold
            lnCapacimetro.ForeColor = Color.Gray
        End If
        If campi(3) = "3" Then
            SerialDataMultimetro.Text = campi(2) & " µF"
            lnOmetro.ForeColor = Color.Gray
            lnVoltmetro.ForeColor = Color.Gray
            lnCapacimetro.ForeColor = Color.Gold
            CalcoloCAP = 0
        End If
        If campi(3) = "4" Then
            SerialDataMultimetro.Text = campi(2) & " nF"
            lnOmetro.ForeColor = Color.Gray
            lnVoltmetro.ForeColor = Color.Gray
            lnCapacimetro.ForeColor = Color.Gold
            CalcoloCAP = 0
        End If
        ' Every status other than 10, including 11 below, restores the normal cursors.
        If campi(3) = "10" Then
            SerialDataMultimetro.Text = " Attendere "
            CalcoloCAP = 1
            Me.Cursor = Cursors.WaitCursor
            BtnCapacimetro.Cursor = Cursors.WaitCursor
            BtnVoltmetro.Cursor = Cursors.WaitCursor
            BtnOmetro.Cursor = Cursors.WaitCursor
        Else
            Me.Cursor = Cursors.Default
            BtnCapacimetro.Cursor = Cursors.Hand
            BtnVoltmetro.Cursor = Cursors.Hand
            BtnOmetro.Cursor = Cursors.Hand
        End If
        If campi(3) = "11" Then
            SerialDataMultimetro.Text = " No CAP "
            lnOmetro.ForeColor = Color.Gray
            lnVoltmetro.ForeColor = Color.Gray
            lnCapacimetro.ForeColor = Color.Gold
            CalcoloCAP = 0
        End If
    End Sub

End Class
