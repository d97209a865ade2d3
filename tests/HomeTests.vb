Imports System.IO.Ports

''' <summary>The main window without a board: start, window buttons, port list and info panel.</summary>
<TestFixture>
Public Class HomeTests
    <Test>
    Public Sub StartShowsHomeWithThePortList()
        ' Any open main window is closed first, so that Application.Run starts the program from
        ' scratch.
        For Each open In Application.OpenForms.OfType(Of GUI_Home)().ToArray()
            open.Close()
        Next
        Dim isDefaultHome As Boolean
        Dim listed As String() = Nothing
        ' Application.Run blocks until the main form closes. This timer ticks inside that loop,
        ' inspects the form and then closes it so that Run returns.
        Dim check As New Timer With {.Interval = 100}
        AddHandler check.Tick,
            Sub()
                Dim mainForm = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.TopLevel And f.Visible)
                If mainForm Is Nothing Then Return
                check.Stop()
                ' The started form must be the same object as the default instance that the other
                ' tests drive.
                isDefaultHome = mainForm Is Ui.Home
                listed = Ui.Home.S_COM.Items.Cast(Of String)().ToArray()
                mainForm.Close()
            End Sub
        check.Start()
        GUI_Arduino.My.MyProject.Application.Run(New String() {})
        Assert.IsTrue(isDefaultHome)
        ' AreEqual on the arrays compares the names in order, so the list must keep the order from
        ' GetPortNames.
        Assert.AreEqual(SerialPort.GetPortNames(), listed)
    End Sub

    <Test>
    Public Sub WindowSurvivesADragMinimizesAndCloses()
        ShowHome()
        Drag(Home)
        Click(Home.Nascondi)
        WaitFor(Function() Home.WindowState = FormWindowState.Minimized, "the window to minimize")
        Home.WindowState = FormWindowState.Normal
        ' The window is kept in a local so that IsDisposed is checked on the closed window, not on
        ' a new default instance.
        Dim closing = Home
        Click(closing.Chiudi)
        Assert.IsTrue(closing.IsDisposed)
    End Sub

    <Test>
    Public Sub ReloadListsThePortsAgainAndAnimates()
        ShowHome()
        ' The list is emptied first, so the names checked below can only come from the reload.
        Home.S_COM.Items.Clear()
        Click(Home.Ricarica)
        Assert.AreEqual(SerialPort.GetPortNames(), Home.S_COM.Items.Cast(Of String)().ToArray())
        Assert.IsTrue(Home.TimerAnimazioni.Enabled)
        WaitFor(Function() Not Home.TimerAnimazioni.Enabled, "the reload animation to end")
    End Sub

    <Test>
    Public Sub InfoOpensItsPanelAndHomeClosesIt()
        ShowHome()
        Click(Home.Btn_Info)
        Assert.IsTrue(Home.PanelHome.Visible)
        Assert.IsTrue(Home.PanelHome.Controls.Contains(Info))
        Assert.AreEqual("1.2.7_RV", Info.ListaAggornamenti.Items(2))
        Assert.IsFalse(Home.InHome.Visible)
        ' Hover first, as a user's mouse would before clicking.
        Hover(Home.BtnHome)
        Click(Home.BtnHome)
        Assert.IsFalse(Home.PanelHome.Visible)
        Assert.AreEqual(Color.Gold, Home.InHome.BackColor)
    End Sub
End Class
