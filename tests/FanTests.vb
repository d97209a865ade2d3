''' <summary>The fan on GUI_Fan, against the board stand-in in mode 2.</summary>
<TestFixture>
Public Class FanTests
    Inherits BoardTests

    <SetUp>
    Public Sub OpenFan()
        ConnectBoard("mode=2", "temp=31")
        OpenTab(Home.BtnFan)
    End Sub

    <Test>
    Public Sub LightAndSpeedModeShowTheBoardsState()
        Click(Fan.BtnLuceMod)
        ' WaitFor pumps the message loop, and during it the board's lines, sent every 100 ms,
        ' reach the form.
        WaitFor(Function() Not Fan.BtnLuceMod.Enabled, "white light reported")
        Assert.IsTrue(Fan.TrackLuminosità.Enabled And Fan.BtnOFF.Enabled)
        Assert.AreEqual("31°C", Fan.lnTemp.Text)
        Assert.AreEqual("Velocità Manuale", Fan.BtnAutoVelocità.Text)
        Click(Fan.BtnAutoVelocità)
        WaitFor(Function() Fan.BtnAutoVelocità.Text = "Velocità Auto", "auto speed reported")
        Assert.IsFalse(Fan.TrackSpeed.Enabled Or Fan.BtnSpeedLow.Enabled Or Fan.BtnSpeedMax.Enabled)
        Click(Fan.BtnAutoVelocità)
        WaitFor(Function() Fan.BtnAutoVelocità.Text = "Velocità Manuale", "manual speed reported")
        Assert.IsTrue(Fan.TrackSpeed.Enabled)
        Click(Fan.BtnOFF)
        WaitFor(Function() Not Fan.BtnOFF.Enabled, "off reported")
        Assert.IsFalse(Fan.TrackLuminosità.Enabled Or Fan.BtnLOW.Enabled Or Fan.BtnMax.Enabled)
    End Sub

    <Test>
    Public Sub BrightnessAndSpeedEdgesEnableTheOtherButton()
        Click(Fan.BtnLuceMod)
        WaitFor(Function() Fan.BtnLOW.Enabled, "white light reported")
        Click(Fan.BtnLOW)
        Click(Fan.BtnSpeedLow)
        Assert.AreEqual(5, Fan.TrackLuminosità.Value)
        Assert.AreEqual(1000, Fan.TrackSpeed.Value)
        WaitFor(Function() Not Fan.BtnLOW.Enabled And Fan.BtnMax.Enabled And Not Fan.BtnSpeedLow.Enabled And Fan.BtnSpeedMax.Enabled,
                "brightness 5 and speed 1000 reported")
        Slide(Fan.TrackLuminosità, 6)
        Slide(Fan.TrackSpeed, 1001)
        WaitFor(Function() Fan.BtnLOW.Enabled And Fan.BtnMax.Enabled And Fan.BtnSpeedLow.Enabled And Fan.BtnSpeedMax.Enabled,
                "brightness 6 and speed 1001 reported")
        Slide(Fan.TrackLuminosità, 254)
        Slide(Fan.TrackSpeed, 1254)
        ' Neither 254 nor 1254 is an edge, so after three board lines (300 ms at 100 ms each) all
        ' four buttons must still be enabled.
        Pump(300)
        Assert.IsTrue(Fan.BtnLOW.Enabled And Fan.BtnMax.Enabled And Fan.BtnSpeedLow.Enabled And Fan.BtnSpeedMax.Enabled)
        Click(Fan.BtnMax)
        Click(Fan.BtnSpeedMax)
        Assert.AreEqual(255, Fan.TrackLuminosità.Value)
        Assert.AreEqual(1255, Fan.TrackSpeed.Value)
        WaitFor(Function() Fan.BtnLOW.Enabled And Not Fan.BtnMax.Enabled And Fan.BtnSpeedLow.Enabled And Not Fan.BtnSpeedMax.Enabled,
                "brightness 255 and speed 1255 reported")
    End Sub

    <Test>
    Public Sub EachColourFramesItsSwatchAndChangesThePicture()
        Dim swatches = {Fan.BtColorRed, Fan.BtColorGreen, Fan.BtColorBlue, Fan.BtColorLightBlue, Fan.BtColorOrange, Fan.BtColorViolet, Fan.BtColorYello}
        For Each swatch In swatches
            Dim picture = Fan.PictureFan.Image
            Click(swatch)
            WaitFor(Function() swatch.BorderStyle = BorderStyle.Fixed3D, swatch.Name & " framed")
            Assert.AreNotSame(picture, Fan.PictureFan.Image)
            ' Exactly one swatch is framed at a time, so clicking a new colour must unframe the
            ' previous one.
            Assert.AreEqual(1, swatches.Count(Function(s) s.BorderStyle = BorderStyle.Fixed3D))
            Assert.IsTrue(Fan.TrackLuminosità.Enabled)
        Next
        ' Switching to RGB must unframe every swatch.
        Click(Fan.BtnRGB)
        WaitFor(Function() Not Fan.BtnRGB.Enabled, "RGB reported")
        Assert.IsTrue(swatches.All(Function(s) s.BorderStyle = BorderStyle.None))
    End Sub

    <Test>
    Public Sub DebugModeEnablesTheResetWhichRestoresTheMaxima()
        Click(Fan.BtnLuceMod)
        WaitFor(Function() Fan.BtnLOW.Enabled, "white light reported")
        Click(Fan.BtnLOW)
        Click(Fan.BtnSpeedLow)
        WaitFor(Function() Not Fan.BtnLOW.Enabled And Not Fan.BtnSpeedLow.Enabled, "brightness 5 and speed 1000 reported")
        Assert.IsFalse(Fan.RST_Fan.Enabled)
        Dim shown = MessageBoxes.Count
        ' Home is kept in a local because, after Chiudi closes the window, the next access to the
        ' default instance would create a new one.
        Dim debugHome = Home
        DoubleClick(debugHome.VeersioneAPP)
        ' MessageBoxes(shown) is the first box after this point. The reset's box follows at shown
        ' + 1.
        StringAssert.Contains("Modalità debug attiva", MessageBoxes(shown))
        Assert.IsTrue(debugHome.Avviso.Visible)
        StringAssert.Contains("Modalità Debug Attiva", debugHome.Avviso.Text)
        Assert.IsTrue(Fan.RST_Fan.Enabled)
        Click(Fan.RST_Fan)
        StringAssert.Contains("Il reset della scheda e stato fatto con successo", MessageBoxes(shown + 1))
        Assert.AreEqual(255, Fan.TrackLuminosità.Value)
        Assert.AreEqual(1255, Fan.TrackSpeed.Value)
        WaitFor(Function() Not Fan.BtnMax.Enabled And Not Fan.BtnSpeedMax.Enabled, "the board's reset reported")
        ' Debug mode lasts until the program is closed.
        Click(debugHome.Chiudi)
        ' The flag lives on the Fan default instance that every test shares, so it is put back to
        ' the disabled state this test checks before debug mode.
        Fan.RST_Fan.Enabled = False
    End Sub
End Class
