' Starts the program as its own entry point does, with the serial event thread running. Run it
' from its output folder, which holds GUIArduino.exe and what it needs.
Module Launcher
    <STAThread>
    Sub Main(args As String())
        SerialEvents.Start()
        GetType(GUI_Arduino.GUI_Home).Assembly.EntryPoint.Invoke(Nothing, {args})
    End Sub
End Module
