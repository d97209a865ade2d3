Imports System.IO
Imports System.Reflection
Imports System.Threading

' Every WinForms call runs on the one STA thread NUnit gives the assembly, so the program's
' default form instances (My.Forms) are the same in every test.
<Assembly: Apartment(ApartmentState.STA)>

''' <summary>Drives the program's forms as a user would: clicks, hovers and the message loop.</summary>
Public Module Ui
    Public ReadOnly Property Home As GUI_Home
        Get
            Return GUI_Arduino.My.MyProject.Forms.GUI_Home
        End Get
    End Property

    Public ReadOnly Property Audio As GUI_Audio
        Get
            Return GUI_Arduino.My.MyProject.Forms.GUI_Audio
        End Get
    End Property

    Public ReadOnly Property Info As GUI_INFO
        Get
            Return GUI_Arduino.My.MyProject.Forms.GUI_INFO
        End Get
    End Property

    Public ReadOnly Property Fan As GUI_Fan
        Get
            Return GUI_Arduino.My.MyProject.Forms.GUI_Fan
        End Get
    End Property

    Public ReadOnly Property Hub As GUI_Hub_APP
        Get
            Return GUI_Arduino.My.MyProject.Forms.GUI_Hub_APP
        End Get
    End Property

    Public ReadOnly Property Multimetro As GUI_Multimetro
        Get
            Return GUI_Arduino.My.MyProject.Forms.GUI_Multimetro
        End Get
    End Property

    ''' <summary>The text of each message box shown, which a timer answers with OK.</summary>
    Public ReadOnly MessageBoxes As New List(Of String)
    Private WithEvents Answerer As Windows.Forms.Timer
    ''' <summary>How long the user reads a box before pressing OK.</summary>
    Public ReadingMs As Integer = 0
    Private ReadOnly BoxesSeen As New Dictionary(Of Form, DateTime)

    ''' <summary>Shows the main window as the start does, if it is not open.</summary>
    Public Sub ShowHome()
        If Answerer Is Nothing Then
            SerialEvents.Start()
            Answerer = New Windows.Forms.Timer With {.Interval = 100, .Enabled = True}
        End If
        Home.Show()
        Pump(100)
    End Sub

    Private Sub Answer() Handles Answerer.Tick
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToArray()
            If Not BoxesSeen.ContainsKey(box) Then BoxesSeen(box) = DateTime.Now
            If DateTime.Now < BoxesSeen(box).AddMilliseconds(ReadingMs) Then Continue For
            BoxesSeen.Remove(box)
            MessageBoxes.Add(String.Join("|", From f In box.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
                                              Where f.FieldType Is GetType(String) Select f.GetValue(box)))
            box.Close()
        Next
    End Sub

    Private BoardProcess As Process
    Private Const BoardPort As String = "/tmp/arducenter-test-board"

    ''' <summary>Starts the board stand-in with these options and returns its port.</summary>
    Public Function StartBoard(ParamArray options As String()) As String
        StopBoard()
        BoardProcess = Process.Start(New ProcessStartInfo("mono", String.Join(" ", {"Board.exe", "port=" & BoardPort}.Concat(options))) With {
            .UseShellExecute = False, .WorkingDirectory = TestContext.CurrentContext.TestDirectory})
        WaitFor(Function() File.Exists(BoardPort), "the board's port")
        Return BoardPort
    End Function

    Public Sub StopBoard()
        If BoardProcess Is Nothing Then Return
        BoardProcess.Kill()
        BoardProcess.WaitForExit()
        BoardProcess = Nothing
        File.Delete(BoardPort)
    End Sub

    ''' <summary>Picks the port and clicks Connessione, as the user does.</summary>
    Public Sub Connect(port As String)
        ShowHome()
        Home.S_COM.Text = port
        Click(Home.Connessione)
    End Sub

    ''' <summary>Connects to a board started with these options and waits for its details.</summary>
    Public Sub ConnectBoard(ParamArray options As String())
        Connect(StartBoard(options))
        WaitFor(Function() Home.VerID.Text <> "---NC---", "the board's details")
    End Sub

    ''' <summary>Runs the message loop, so timers tick, for the given time.</summary>
    Public Sub Pump(ms As Integer)
        Dim until = DateTime.Now.AddMilliseconds(ms)
        WaitFor(Function() DateTime.Now >= until, "the time to pass", ms + 1000)
    End Sub

    ''' <summary>Runs the message loop until the condition holds, or fails after the timeout.</summary>
    Public Sub WaitFor(condition As Func(Of Boolean), what As String, Optional timeoutMs As Integer = 5000)
        Dim until = DateTime.Now.AddMilliseconds(timeoutMs)
        Do Until condition()
            If DateTime.Now > until Then Assert.Fail("timed out waiting for " & what)
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
    End Sub

    Private Sub Raise(c As Control, method As String, e As EventArgs)
        c.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public,
                              Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks the control, which a user can do only while it is enabled.</summary>
    Public Sub Click(c As Control)
        If c.Enabled Then Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    Public Sub DoubleClick(c As Control)
        Raise(c, "OnDoubleClick", EventArgs.Empty)
    End Sub

    Public Sub Hover(c As Control)
        Raise(c, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 1, 1, 0))
    End Sub

    ''' <summary>Moves the mouse over the control with the left button held.</summary>
    Public Sub Drag(c As Control)
        Raise(c, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 1, 1, 0))
    End Sub

    ''' <summary>Hovers a tab, which shows its bar, then clicks it.</summary>
    Public Sub OpenTab(tab As Control)
        Hover(tab)
        Click(tab)
    End Sub

    ''' <summary>Moves a slider as the user's drag does: the value, then its Scroll event.</summary>
    Public Sub Slide(t As TrackBar, value As Integer)
        t.Value = value
        Raise(t, "OnScroll", EventArgs.Empty)
    End Sub
End Module

''' <summary>Fixtures that connect to a board stand-in: each test ends disconnected, its board stopped.</summary>
Public MustInherit Class BoardTests
    <TearDown>
    Public Sub Disconnect()
        Home.Disxx()
        StopBoard()
    End Sub
End Class
