''' <summary>Connecting to the board stand-in on a pseudo-terminal, and losing it.</summary>
<TestFixture>
Public Class ConnectionTests
    Inherits BoardTests

    <Test>
    Public Sub ConnectShowsTheBoardsDetails()
        ConnectBoard("mode=1", "board=3", "version=1.4")
        Assert.AreEqual("Connesso", Home.info.Text)
        Assert.AreEqual("Arduino Uno", Home.Nome.Text)
        Assert.AreEqual("ATmega328P", Home.Cip.Text)
        Assert.AreEqual("New Bootloader", Home.Boot.Text)
        Assert.AreEqual(" V : 1.4", Home.VerID.Text)
    End Sub

    <Test>
    Public Sub InfoLineFollowsTheBoardsLine()
        ConnectBoard("mode=1", "board=2", "version=1.4")
        WaitFor(Function() Info.Dati_Seriale.Text = "Dati in arrivo: 5;2;20;255;1.4;1;1255;1;25", "the board's line")
        OpenTab(Home.BtnAudio)
        Click(Audio.BtnLuceMod)
        WaitFor(Function() Info.Dati_Seriale.Text = "Dati in arrivo: 5;2;21;255;1.4;1;1255;1;25", "the board's next line")
    End Sub

    <Test>
    Public Sub PortThatCannotOpenShowsTheErrorThenTheUserConnects()
        Dim shown = MessageBoxes.Count
        ' The answering timer leaves each message box open this long before pressing OK. Finally
        ' puts it back to 0 so the boxes of later tests close at once.
        ReadingMs = 1500
        Try
            ' StartBoard never links this path, so opening the port fails and one error box
            ' follows.
            Connect("/tmp/arducenter-no-such-port")
        Finally
            ReadingMs = 0
        End Try
        Assert.AreEqual(shown + 1, MessageBoxes.Count)
        StringAssert.Contains("Errore: ", MessageBoxes.Last())
        ' The second connect starts only once the failed attempt's animation has finished and
        ' Ricarica is enabled again.
        WaitFor(Function() Home.Ricarica.Enabled, "the connect animation to end")
        ConnectBoard("mode=1", "board=3", "version=1.4")
        Assert.AreEqual("Connesso", Home.info.Text)
        Assert.AreEqual(" V : 1.4", Home.VerID.Text)
    End Sub

    <Test>
    Public Sub DeviceOfAnotherKindIsDroppedAfterTheCheck()
        Dim shown = MessageBoxes.Count
        Connect(StartBoard("foreign"))
        Assert.AreEqual("Connesso", Home.info.Text)
        ' The drop comes only after the connect check, so this wait gets 8 s instead of the
        ' default 5 s.
        WaitFor(Function() Home.info.Text = "Disconnesso", "the connect check to drop the port", 8000)
        Assert.IsFalse(Home.SerialPort1.IsOpen)
        Assert.IsFalse(Home.Timer1.Enabled)
        WaitFor(Function() MessageBoxes.Count > shown, "the message")
        StringAssert.Contains("la porta selezionata non è compatibile", MessageBoxes.Last())
    End Sub

    <Test>
    Public Sub DisconnectPutsTheLabelsBackAndDisablesTheTabs()
        ConnectBoard("mode=2", "board=1")
        Assert.AreEqual("Old Bootloader", Home.Boot.Text)
        Click(Home.Disconnetti)
        Assert.AreEqual("Disconnesso", Home.info.Text)
        Assert.AreEqual("------NC------", Home.Nome.Text)
        Assert.AreEqual("------NC------", Home.Cip.Text)
        Assert.AreEqual("-------NC-------", Home.Boot.Text)
        Assert.AreEqual("---NC---", Home.VerID.Text)
        Assert.IsFalse(Home.BtnHUB.Enabled Or Home.BtnAudio.Enabled Or Home.BtnFan.Enabled)
        Assert.IsFalse(Home.SerialPort1.IsOpen)
    End Sub

    <Test>
    Public Sub WriteAfterTheBoardHasGoneTakesTheErrorPath()
        ConnectBoard("mode=1", "board=2")
        OpenTab(Home.BtnAudio)
        Dim shown = MessageBoxes.Count
        StopBoard()
        Click(Audio.BtnLuceMod)
        WaitFor(Function() MessageBoxes.Count > shown, "the message")
        StringAssert.Contains("Ops l'Arduino si è scollegato", MessageBoxes.Last())
        Assert.AreEqual("Disconnesso", Home.info.Text)
        Assert.IsFalse(Home.Disconnetti.Enabled)
        Assert.IsFalse(Home.PanelHome.Visible)
    End Sub

    <Test>
    Public Sub TabsOpenTheirPanelsWithABoard()
        ConnectBoard("mode=1")
        OpenTab(Home.BtnHUB)
        Assert.IsTrue(Home.PanelHome.Controls.Contains(Hub))
        Click(Hub.BtnMultimetro)
        Assert.IsTrue(Home.PanelHome.Controls.Contains(Multimetro))
        OpenTab(Home.BtnAudio)
        Assert.IsTrue(Home.PanelHome.Controls.Contains(Audio))
        OpenTab(Home.BtnFan)
        Assert.IsTrue(Home.PanelHome.Controls.Contains(Fan))
        Assert.IsTrue(Home.PanelHome.Visible)
    End Sub

    <Test>
    Public Sub EveryControlOfEachPanelLiesInsidePanelHome()
        ConnectBoard("mode=1")
        Dim outside As New List(Of String)
        ' The lambdas read Hub and Home when they run, and their order matters: BtnMultimetro is
        ' clicked only after the hub tab has been opened.
        Dim opens As Action() = {Sub() OpenTab(Home.BtnAudio), Sub() OpenTab(Home.BtnFan), Sub() OpenTab(Home.BtnHUB),
                                 Sub() Click(Hub.BtnMultimetro), Sub() Click(Home.Btn_Info)}
        For Each open In opens
            open()
            AddOutside(Home.PanelHome, outside)
        Next
        CollectionAssert.IsEmpty(outside)
    End Sub

    Private Shared Sub AddOutside(parent As Control, outside As List(Of String))
        For Each c As Control In parent.Controls
            ' Each child's bounds pass through screen coordinates into PanelHome's client space,
            ' so controls nested at any depth are compared with one rectangle. A control at X=-3
            ' there is listed as its name followed by {X=-3,...}.
            Dim bounds = Home.PanelHome.RectangleToClient(parent.RectangleToScreen(c.Bounds))
            If Not Home.PanelHome.ClientRectangle.Contains(bounds) Then outside.Add(c.Name & " " & bounds.ToString())
            AddOutside(c, outside)
        Next
    End Sub
End Class
