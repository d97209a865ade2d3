' Stand-in for .NET Framework's serial event thread: Mono's SerialPort never raises DataReceived
' (its OnDataReceived has no caller). Every 10 ms this raises it, as that thread does, for each open
' SerialPort field of the open forms that has bytes to read. The handler runs on this thread, so a
' new event waits until the previous handler has returned.
Public Module SerialEvents
    Public Sub Start()
        Dim events As New Thread(AddressOf Raise) With {.IsBackground = True}
        events.Start()
    End Sub

    Private Sub Raise()
        Dim onDataReceived = GetType(SerialPort).GetMethod("OnDataReceived", BindingFlags.Instance Or BindingFlags.NonPublic, Nothing,
                                                             {GetType(SerialDataReceivedEventArgs)}, Nothing)
        Dim chars = Activator.CreateInstance(GetType(SerialDataReceivedEventArgs), BindingFlags.Instance Or BindingFlags.NonPublic,
                                             Nothing, {SerialData.Chars}, Nothing)
        Do
            Try
                For Each form In Application.OpenForms.Cast(Of Form)().ToArray()
                    For Each field In form.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
                        Dim port = TryCast(field.GetValue(form), SerialPort)
                        If port IsNot Nothing AndAlso port.IsOpen AndAlso port.BytesToRead > 0 Then onDataReceived.Invoke(port, {chars})
                    Next
                Next
            Catch ex As Exception
                ' A form or a port changed while it was looked at; the next round sees it as it is.
            End Try
            Thread.Sleep(10)
        Loop
    End Sub
End Module
